Partial Class MasterItem
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.EdgeOld_Data_DataGridView1.TabIndex = 418
        Me.EdgeOld_Data_DataGridView1.TabStop = False
        '
        'Temp_ClientID_TextBox
        '
        Me.Temp_ClientID_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Temp_ClientID_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temp_ClientID_TextBox.Location = New System.Drawing.Point(244, 23)
        Me.Temp_ClientID_TextBox.Name = "Temp_ClientID_TextBox"
        Me.Temp_ClientID_TextBox.Size = New System.Drawing.Size(393, 21)
        Me.Temp_ClientID_TextBox.TabIndex = 417
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(449, 89)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 16)
        Me.Label9.TabIndex = 411
        Me.Label9.Text = "...view...."
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(327, 206)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(368, 212)
        Me.ListBox1.TabIndex = 410
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(62, 135)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(139, 16)
        Me.Label2.TabIndex = 409
        Me.Label2.Text = "Brand / Product Name Name"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(62, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 16)
        Me.Label1.TabIndex = 408
        Me.Label1.Text = "Brand or Product Code"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(328, 132)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(367, 21)
        Me.TextBox2.TabIndex = 413
        '
        'TextBox1
        '
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox1.Location = New System.Drawing.Point(328, 86)
        Me.TextBox1.MaxLength = 2
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 21)
        Me.TextBox1.TabIndex = 412
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.IteamManipulationPanel1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(892, 742)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Iteam Manipulation"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'IteamManipulationPanel1
        '
        Me.IteamManipulationPanel1.Controls.Add(Me.Refresh_Button)
        Me.IteamManipulationPanel1.Controls.Add(Me.Label32)
        Me.IteamManipulationPanel1.Controls.Add(Me.SearchFieldComboBox)
        Me.IteamManipulationPanel1.Controls.Add(Me.Search_TextBox)
        Me.IteamManipulationPanel1.Controls.Add(Me.ItemManipulation_DataGridView1)
        Me.IteamManipulationPanel1.Controls.Add(Me.OldCol_LB)
        Me.IteamManipulationPanel1.Controls.Add(Me.OldRow_LB)
        Me.IteamManipulationPanel1.Controls.Add(Me.EditedData_LB)
        Me.IteamManipulationPanel1.Controls.Add(Me.OldData_LB)
        Me.IteamManipulationPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IteamManipulationPanel1.Location = New System.Drawing.Point(37, 20)
        Me.IteamManipulationPanel1.Name = "IteamManipulationPanel1"
        Me.IteamManipulationPanel1.Size = New System.Drawing.Size(881, 370)
        Me.IteamManipulationPanel1.TabIndex = 0
        '
        'Refresh_Button
        '
        Me.Refresh_Button.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Refresh_Button.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Refresh_Button.Location = New System.Drawing.Point(775, 7)
        Me.Refresh_Button.Name = "Refresh_Button"
        Me.Refresh_Button.Size = New System.Drawing.Size(69, 28)
        Me.Refresh_Button.TabIndex = 315
        Me.Refresh_Button.TabStop = False
        Me.Refresh_Button.Text = "Refresh"
        Me.Refresh_Button.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(10, 12)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(55, 18)
        Me.Label32.TabIndex = 233
        Me.Label32.Text = "Search"
        '
        'SearchFieldComboBox
        '
        Me.SearchFieldComboBox.FormattingEnabled = True
        Me.SearchFieldComboBox.Location = New System.Drawing.Point(73, 9)
        Me.SearchFieldComboBox.Name = "SearchFieldComboBox"
        Me.SearchFieldComboBox.Size = New System.Drawing.Size(204, 26)
        Me.SearchFieldComboBox.TabIndex = 232
        '
        'Search_TextBox
        '
        Me.Search_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Search_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Search_TextBox.Location = New System.Drawing.Point(288, 11)
        Me.Search_TextBox.Name = "Search_TextBox"
        Me.Search_TextBox.Size = New System.Drawing.Size(464, 24)
        Me.Search_TextBox.TabIndex = 231
        '
        'ItemManipulation_DataGridView1
        '
        Me.ItemManipulation_DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemManipulation_DataGridView1.Location = New System.Drawing.Point(44, 39)
        Me.ItemManipulation_DataGridView1.Name = "ItemManipulation_DataGridView1"
        Me.ItemManipulation_DataGridView1.Size = New System.Drawing.Size(299, 212)
        Me.ItemManipulation_DataGridView1.TabIndex = 0
        '
        'OldCol_LB
        '
        Me.OldCol_LB.AutoSize = True
        Me.OldCol_LB.Location = New System.Drawing.Point(640, 269)
        Me.OldCol_LB.Name = "OldCol_LB"
        Me.OldCol_LB.Size = New System.Drawing.Size(80, 18)
        Me.OldCol_LB.TabIndex = 4
        Me.OldCol_LB.Text = "OldCol_LB"
        '
        'OldRow_LB
        '
        Me.OldRow_LB.AutoSize = True
        Me.OldRow_LB.Location = New System.Drawing.Point(484, 249)
        Me.OldRow_LB.Name = "OldRow_LB"
        Me.OldRow_LB.Size = New System.Drawing.Size(88, 18)
        Me.OldRow_LB.TabIndex = 3
        Me.OldRow_LB.Text = "OldRow_LB"
        '
        'EditedData_LB
        '
        Me.EditedData_LB.AutoSize = True
        Me.EditedData_LB.Location = New System.Drawing.Point(249, 249)
        Me.EditedData_LB.Name = "EditedData_LB"
        Me.EditedData_LB.Size = New System.Drawing.Size(106, 18)
        Me.EditedData_LB.TabIndex = 2
        Me.EditedData_LB.Text = "EditedData_LB"
        '
        'OldData_LB
        '
        Me.OldData_LB.AutoSize = True
        Me.OldData_LB.Location = New System.Drawing.Point(415, 282)
        Me.OldData_LB.Name = "OldData_LB"
        Me.OldData_LB.Size = New System.Drawing.Size(88, 18)
        Me.OldData_LB.TabIndex = 1
        Me.OldData_LB.Text = "OldData_LB"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Show_Pur_Data_BTn)
        Me.TabPage5.Controls.Add(Me.PurchaseCheckBox)
        Me.TabPage5.Controls.Add(Me.BarcodeSetting_TabControl)
        Me.TabPage5.Controls.Add(Me.Barcode_PictureBox)
        Me.TabPage5.Controls.Add(Me.Bar_PrintView_Button8)
        Me.TabPage5.Controls.Add(Me.BAR_PRINTButton)
        Me.TabPage5.Controls.Add(Me.Label39)
        Me.TabPage5.Controls.Add(Me.NoofCopies)
        Me.TabPage5.Controls.Add(Me.Save_Barcode_Setting)
        Me.TabPage5.Controls.Add(Me.Panel1)
        Me.TabPage5.Controls.Add(Me.De_PrintSetup_Main_DataGridView1)
        Me.TabPage5.Controls.Add(Me.Viw_Button)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(892, 742)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Barcode"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Show_Pur_Data_BTn
        '
        Me.Show_Pur_Data_BTn.Location = New System.Drawing.Point(123, 257)
        Me.Show_Pur_Data_BTn.Name = "Show_Pur_Data_BTn"
        Me.Show_Pur_Data_BTn.Size = New System.Drawing.Size(112, 27)
        Me.Show_Pur_Data_BTn.TabIndex = 305
        Me.Show_Pur_Data_BTn.Text = "Show Pur Data"
        Me.Show_Pur_Data_BTn.UseVisualStyleBackColor = True
        '
        'PurchaseCheckBox
        '
        Me.PurchaseCheckBox.AutoSize = True
        Me.PurchaseCheckBox.Location = New System.Drawing.Point(10, 265)
        Me.PurchaseCheckBox.Name = "PurchaseCheckBox"
        Me.PurchaseCheckBox.Size = New System.Drawing.Size(92, 20)
        Me.PurchaseCheckBox.TabIndex = 304
        Me.PurchaseCheckBox.Text = "Purchase Data"
        Me.PurchaseCheckBox.UseVisualStyleBackColor = True
        '
        'BarcodeSetting_TabControl
        '
        Me.BarcodeSetting_TabControl.Controls.Add(Me.Bar_AddL_TabPage)
        Me.BarcodeSetting_TabControl.Controls.Add(Me.Bar_Setting_TabPage)
        Me.BarcodeSetting_TabControl.Location = New System.Drawing.Point(11, 288)
        Me.BarcodeSetting_TabControl.Name = "BarcodeSetting_TabControl"
        Me.BarcodeSetting_TabControl.SelectedIndex = 0
        Me.BarcodeSetting_TabControl.Size = New System.Drawing.Size(446, 488)
        Me.BarcodeSetting_TabControl.TabIndex = 303
        '
        'Bar_AddL_TabPage
        '
        Me.Bar_AddL_TabPage.Controls.Add(Me.PurTran_CB)
        Me.Bar_AddL_TabPage.Controls.Add(Me.Label58)
        Me.Bar_AddL_TabPage.Controls.Add(Me.Add_DG)
        Me.Bar_AddL_TabPage.Location = New System.Drawing.Point(4, 25)
        Me.Bar_AddL_TabPage.Name = "Bar_AddL_TabPage"
        Me.Bar_AddL_TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Bar_AddL_TabPage.Size = New System.Drawing.Size(438, 459)
        Me.Bar_AddL_TabPage.TabIndex = 0
        Me.Bar_AddL_TabPage.Text = "Manipulate"
        Me.Bar_AddL_TabPage.UseVisualStyleBackColor = True
        '
        'PurTran_CB
        '
        Me.PurTran_CB.FormattingEnabled = True
        Me.PurTran_CB.Location = New System.Drawing.Point(116, 246)
        Me.PurTran_CB.Name = "PurTran_CB"
        Me.PurTran_CB.Size = New System.Drawing.Size(254, 24)
        Me.PurTran_CB.TabIndex = 304
        Me.PurTran_CB.Text = "Transaction-GST Purchase"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label58.Location = New System.Drawing.Point(14, 251)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(79, 16)
        Me.Label58.TabIndex = 303
        Me.Label58.Text = "PurTransaction"
        '
        'Add_DG
        '
        Me.Add_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Add_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AD_No, Me.AD_Text, Me.AD_Check})
        Me.Add_DG.Location = New System.Drawing.Point(17, 26)
        Me.Add_DG.Name = "Add_DG"
        Me.Add_DG.RowHeadersWidth = 20
        Me.Add_DG.Size = New System.Drawing.Size(309, 150)
        Me.Add_DG.TabIndex = 302
        '
        'AD_No
        '
        Me.AD_No.HeaderText = "RNo"
        Me.AD_No.Name = "AD_No"
        Me.AD_No.Width = 40
        '
        'AD_Text
        '
        Me.AD_Text.HeaderText = "Additional Text"
        Me.AD_Text.Name = "AD_Text"
        Me.AD_Text.Width = 150
        '
        'AD_Check
        '
        Me.AD_Check.HeaderText = "Check"
        Me.AD_Check.Name = "AD_Check"
        Me.AD_Check.Width = 50
        '
        'Bar_Setting_TabPage
        '
        Me.Bar_Setting_TabPage.Controls.Add(Me.Panel3)
        Me.Bar_Setting_TabPage.Controls.Add(Me.GroupBox_BarcodAutoSize)
        Me.Bar_Setting_TabPage.Controls.Add(Me.Label38)
        Me.Bar_Setting_TabPage.Controls.Add(Me.bAR_tEXT_aLIGN_ComboBox1)
        Me.Bar_Setting_TabPage.Controls.Add(Me.Panel2)
        Me.Bar_Setting_TabPage.Controls.Add(Me.bAR_GroupBox1)
        Me.Bar_Setting_TabPage.Controls.Add(Me.Label45)
        Me.Bar_Setting_TabPage.Controls.Add(Me.Bar_Prt_No_Copy_Per_Row)
        Me.Bar_Setting_TabPage.Controls.Add(Me.Bar_Prt_Row_Adjust)
        Me.Bar_Setting_TabPage.Controls.Add(Me.Bar_Prt_Col_Start)
        Me.Bar_Setting_TabPage.Controls.Add(Me.Label48)
        Me.Bar_Setting_TabPage.Controls.Add(Me.BarcodeCreator)
        Me.Bar_Setting_TabPage.Controls.Add(Me.Label46)
        Me.Bar_Setting_TabPage.Controls.Add(Me.Bar_Prt_Col_Adjust)
        Me.Bar_Setting_TabPage.Controls.Add(Me.BarcodeFileNameCreate)
        Me.Bar_Setting_TabPage.Controls.Add(Me.Label47)
        Me.Bar_Setting_TabPage.Location = New System.Drawing.Point(4, 25)
        Me.Bar_Setting_TabPage.Name = "Bar_Setting_TabPage"
        Me.Bar_Setting_TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Bar_Setting_TabPage.Size = New System.Drawing.Size(438, 459)
        Me.Bar_Setting_TabPage.TabIndex = 1
        Me.Bar_Setting_TabPage.Text = "Setting"
        Me.Bar_Setting_TabPage.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel3.Controls.Add(Me.Save_XML_CheckBox)
        Me.Panel3.Controls.Add(Me.Load_XML_File_Btn)
        Me.Panel3.Controls.Add(Me.Saved_XML_File_CB)
        Me.Panel3.Location = New System.Drawing.Point(193, 399)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(230, 55)
        Me.Panel3.TabIndex = 405
        '
        'Save_XML_CheckBox
        '
        Me.Save_XML_CheckBox.AutoSize = True
        Me.Save_XML_CheckBox.Location = New System.Drawing.Point(10, 4)
        Me.Save_XML_CheckBox.Name = "Save_XML_CheckBox"
        Me.Save_XML_CheckBox.Size = New System.Drawing.Size(73, 20)
        Me.Save_XML_CheckBox.TabIndex = 401
        Me.Save_XML_CheckBox.Text = "Save XML"
        Me.Save_XML_CheckBox.UseVisualStyleBackColor = True
        '
        'Load_XML_File_Btn
        '
        Me.Load_XML_File_Btn.Location = New System.Drawing.Point(148, 2)
        Me.Load_XML_File_Btn.Name = "Load_XML_File_Btn"
        Me.Load_XML_File_Btn.Size = New System.Drawing.Size(75, 23)
        Me.Load_XML_File_Btn.TabIndex = 403
        Me.Load_XML_File_Btn.Text = "Load"
        Me.Load_XML_File_Btn.UseVisualStyleBackColor = True
        '
        'Saved_XML_File_CB
        '
        Me.Saved_XML_File_CB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Saved_XML_File_CB.FormattingEnabled = True
        Me.Saved_XML_File_CB.Location = New System.Drawing.Point(10, 26)
        Me.Saved_XML_File_CB.Name = "Saved_XML_File_CB"
        Me.Saved_XML_File_CB.Size = New System.Drawing.Size(212, 21)
        Me.Saved_XML_File_CB.TabIndex = 402
        '
        'GroupBox_BarcodAutoSize
        '
        Me.GroupBox_BarcodAutoSize.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox_BarcodAutoSize.Controls.Add(Me.BarcodeAutoSize_CheckBox)
        Me.GroupBox_BarcodAutoSize.Controls.Add(Me.SetFont_LB)
        Me.GroupBox_BarcodAutoSize.Controls.Add(Me.BarCode_LB)
        Me.GroupBox_BarcodAutoSize.Controls.Add(Me.BardcodeLBWidth_LB)
        Me.GroupBox_BarcodAutoSize.Controls.Add(Me.Label56)
        Me.GroupBox_BarcodAutoSize.Controls.Add(Me.Def_FontSize_LB)
        Me.GroupBox_BarcodAutoSize.Controls.Add(Me.BarcodeLabelWidth_TB)
        Me.GroupBox_BarcodAutoSize.Location = New System.Drawing.Point(211, 171)
        Me.GroupBox_BarcodAutoSize.Name = "GroupBox_BarcodAutoSize"
        Me.GroupBox_BarcodAutoSize.Size = New System.Drawing.Size(217, 131)
        Me.GroupBox_BarcodAutoSize.TabIndex = 309
        Me.GroupBox_BarcodAutoSize.TabStop = False
        Me.GroupBox_BarcodAutoSize.Text = " Barcode Auto Size"
        '
        'BarcodeAutoSize_CheckBox
        '
        Me.BarcodeAutoSize_CheckBox.AutoSize = True
        Me.BarcodeAutoSize_CheckBox.Location = New System.Drawing.Point(13, 20)
        Me.BarcodeAutoSize_CheckBox.Name = "BarcodeAutoSize_CheckBox"
        Me.BarcodeAutoSize_CheckBox.Size = New System.Drawing.Size(135, 20)
        Me.BarcodeAutoSize_CheckBox.TabIndex = 302
        Me.BarcodeAutoSize_CheckBox.Text = "Text Barcode Auto Size"
        Me.BarcodeAutoSize_CheckBox.UseVisualStyleBackColor = True
        '
        'SetFont_LB
        '
        Me.SetFont_LB.AutoSize = True
        Me.SetFont_LB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.SetFont_LB.Location = New System.Drawing.Point(130, 64)
        Me.SetFont_LB.Name = "SetFont_LB"
        Me.SetFont_LB.Size = New System.Drawing.Size(40, 16)
        Me.SetFont_LB.TabIndex = 308
        Me.SetFont_LB.Text = "Setfont"
        '
        'BarCode_LB
        '
        Me.BarCode_LB.AutoSize = True
        Me.BarCode_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarCode_LB.Location = New System.Drawing.Point(7, 84)
        Me.BarCode_LB.Name = "BarCode_LB"
        Me.BarCode_LB.Size = New System.Drawing.Size(84, 15)
        Me.BarCode_LB.TabIndex = 303
        Me.BarCode_LB.Text = "BarcodeLabel"
        Me.BarCode_LB.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BardcodeLBWidth_LB
        '
        Me.BardcodeLBWidth_LB.AutoSize = True
        Me.BardcodeLBWidth_LB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BardcodeLBWidth_LB.Location = New System.Drawing.Point(127, 45)
        Me.BardcodeLBWidth_LB.Name = "BardcodeLBWidth_LB"
        Me.BardcodeLBWidth_LB.Size = New System.Drawing.Size(34, 16)
        Me.BardcodeLBWidth_LB.TabIndex = 307
        Me.BardcodeLBWidth_LB.Text = "Width"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label56.Location = New System.Drawing.Point(7, 44)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(34, 16)
        Me.Label56.TabIndex = 305
        Me.Label56.Text = "Width"
        '
        'Def_FontSize_LB
        '
        Me.Def_FontSize_LB.AutoSize = True
        Me.Def_FontSize_LB.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Def_FontSize_LB.Location = New System.Drawing.Point(8, 63)
        Me.Def_FontSize_LB.Name = "Def_FontSize_LB"
        Me.Def_FontSize_LB.Size = New System.Drawing.Size(37, 16)
        Me.Def_FontSize_LB.TabIndex = 306
        Me.Def_FontSize_LB.Text = "Defont"
        '
        'BarcodeLabelWidth_TB
        '
        Me.BarcodeLabelWidth_TB.Location = New System.Drawing.Point(56, 41)
        Me.BarcodeLabelWidth_TB.Name = "BarcodeLabelWidth_TB"
        Me.BarcodeLabelWidth_TB.Size = New System.Drawing.Size(42, 21)
        Me.BarcodeLabelWidth_TB.TabIndex = 304
        Me.BarcodeLabelWidth_TB.Text = "170"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label38.Location = New System.Drawing.Point(13, 28)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(147, 16)
        Me.Label38.TabIndex = 281
        Me.Label38.Text = "BARCODE TEXT ALIGNMENT"
        '
        'bAR_tEXT_aLIGN_ComboBox1
        '
        Me.bAR_tEXT_aLIGN_ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.bAR_tEXT_aLIGN_ComboBox1.FormattingEnabled = True
        Me.bAR_tEXT_aLIGN_ComboBox1.Items.AddRange(New Object() {"Center", "Far", "Near"})
        Me.bAR_tEXT_aLIGN_ComboBox1.Location = New System.Drawing.Point(189, 23)
        Me.bAR_tEXT_aLIGN_ComboBox1.Name = "bAR_tEXT_aLIGN_ComboBox1"
        Me.bAR_tEXT_aLIGN_ComboBox1.Size = New System.Drawing.Size(140, 24)
        Me.bAR_tEXT_aLIGN_ComboBox1.TabIndex = 282
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.OTHERMETHOD_RadioButton1)
        Me.Panel2.Controls.Add(Me.Image_Method_RadioButton1)
        Me.Panel2.Controls.Add(Me.Text_Method_Print_CheckBox)
        Me.Panel2.Location = New System.Drawing.Point(5, 356)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(520, 37)
        Me.Panel2.TabIndex = 301
        '
        'OTHERMETHOD_RadioButton1
        '
        Me.OTHERMETHOD_RadioButton1.AutoSize = True
        Me.OTHERMETHOD_RadioButton1.Location = New System.Drawing.Point(293, 10)
        Me.OTHERMETHOD_RadioButton1.Name = "OTHERMETHOD_RadioButton1"
        Me.OTHERMETHOD_RadioButton1.Size = New System.Drawing.Size(103, 20)
        Me.OTHERMETHOD_RadioButton1.TabIndex = 2
        Me.OTHERMETHOD_RadioButton1.Text = "OTHER OPTION"
        Me.OTHERMETHOD_RadioButton1.UseVisualStyleBackColor = True
        '
        'Image_Method_RadioButton1
        '
        Me.Image_Method_RadioButton1.AutoSize = True
        Me.Image_Method_RadioButton1.Location = New System.Drawing.Point(149, 10)
        Me.Image_Method_RadioButton1.Name = "Image_Method_RadioButton1"
        Me.Image_Method_RadioButton1.Size = New System.Drawing.Size(99, 20)
        Me.Image_Method_RadioButton1.TabIndex = 1
        Me.Image_Method_RadioButton1.Text = "IMAGE OPTION"
        Me.Image_Method_RadioButton1.UseVisualStyleBackColor = True
        '
        'Text_Method_Print_CheckBox
        '
        Me.Text_Method_Print_CheckBox.AutoSize = True
        Me.Text_Method_Print_CheckBox.Checked = True
        Me.Text_Method_Print_CheckBox.Location = New System.Drawing.Point(11, 10)
        Me.Text_Method_Print_CheckBox.Name = "Text_Method_Print_CheckBox"
        Me.Text_Method_Print_CheckBox.Size = New System.Drawing.Size(95, 20)
        Me.Text_Method_Print_CheckBox.TabIndex = 0
        Me.Text_Method_Print_CheckBox.TabStop = True
        Me.Text_Method_Print_CheckBox.Text = "TEXT OPTION"
        Me.Text_Method_Print_CheckBox.UseVisualStyleBackColor = True
        '
        'bAR_GroupBox1
        '
        Me.bAR_GroupBox1.Controls.Add(Me.Label44)
        Me.bAR_GroupBox1.Controls.Add(Me.Label43)
        Me.bAR_GroupBox1.Controls.Add(Me.Bar_P_Height_MM)
        Me.bAR_GroupBox1.Controls.Add(Me.Bar_P_Width_MM)
        Me.bAR_GroupBox1.Controls.Add(Me.Label42)
        Me.bAR_GroupBox1.Controls.Add(Me.Bar_P_Height_Inch)
        Me.bAR_GroupBox1.Controls.Add(Me.Label40)
        Me.bAR_GroupBox1.Controls.Add(Me.Bar_P_Width_Inch)
        Me.bAR_GroupBox1.Location = New System.Drawing.Point(16, 69)
        Me.bAR_GroupBox1.Name = "bAR_GroupBox1"
        Me.bAR_GroupBox1.Size = New System.Drawing.Size(258, 100)
        Me.bAR_GroupBox1.TabIndex = 290
        Me.bAR_GroupBox1.TabStop = False
        Me.bAR_GroupBox1.Text = "BARCODE  PAPER SIZE"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label44.Location = New System.Drawing.Point(19, 74)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(23, 16)
        Me.Label44.TabIndex = 292
        Me.Label44.Text = "MM"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label43.Location = New System.Drawing.Point(19, 44)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(31, 16)
        Me.Label43.TabIndex = 291
        Me.Label43.Text = "INCH"
        '
        'Bar_P_Height_MM
        '
        Me.Bar_P_Height_MM.Location = New System.Drawing.Point(175, 72)
        Me.Bar_P_Height_MM.Name = "Bar_P_Height_MM"
        Me.Bar_P_Height_MM.Size = New System.Drawing.Size(69, 21)
        Me.Bar_P_Height_MM.TabIndex = 290
        '
        'Bar_P_Width_MM
        '
        Me.Bar_P_Width_MM.Location = New System.Drawing.Point(77, 72)
        Me.Bar_P_Width_MM.Name = "Bar_P_Width_MM"
        Me.Bar_P_Width_MM.Size = New System.Drawing.Size(69, 21)
        Me.Bar_P_Width_MM.TabIndex = 289
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label42.Location = New System.Drawing.Point(172, 26)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(37, 16)
        Me.Label42.TabIndex = 288
        Me.Label42.Text = "Height"
        '
        'Bar_P_Height_Inch
        '
        Me.Bar_P_Height_Inch.Location = New System.Drawing.Point(175, 44)
        Me.Bar_P_Height_Inch.Name = "Bar_P_Height_Inch"
        Me.Bar_P_Height_Inch.Size = New System.Drawing.Size(69, 21)
        Me.Bar_P_Height_Inch.TabIndex = 287
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label40.Location = New System.Drawing.Point(74, 26)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(34, 16)
        Me.Label40.TabIndex = 286
        Me.Label40.Text = "Width"
        '
        'Bar_P_Width_Inch
        '
        Me.Bar_P_Width_Inch.Location = New System.Drawing.Point(77, 44)
        Me.Bar_P_Width_Inch.Name = "Bar_P_Width_Inch"
        Me.Bar_P_Width_Inch.Size = New System.Drawing.Size(69, 21)
        Me.Bar_P_Width_Inch.TabIndex = 285
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label45.Location = New System.Drawing.Point(17, 178)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(126, 16)
        Me.Label45.TabIndex = 292
        Me.Label45.Text = "Number of Copy Per Row"
        '
        'Bar_Prt_No_Copy_Per_Row
        '
        Me.Bar_Prt_No_Copy_Per_Row.Location = New System.Drawing.Point(163, 176)
        Me.Bar_Prt_No_Copy_Per_Row.Name = "Bar_Prt_No_Copy_Per_Row"
        Me.Bar_Prt_No_Copy_Per_Row.Size = New System.Drawing.Size(42, 21)
        Me.Bar_Prt_No_Copy_Per_Row.TabIndex = 291
        '
        'Bar_Prt_Row_Adjust
        '
        Me.Bar_Prt_Row_Adjust.Location = New System.Drawing.Point(163, 260)
        Me.Bar_Prt_Row_Adjust.Name = "Bar_Prt_Row_Adjust"
        Me.Bar_Prt_Row_Adjust.Size = New System.Drawing.Size(42, 21)
        Me.Bar_Prt_Row_Adjust.TabIndex = 298
        '
        'Bar_Prt_Col_Start
        '
        Me.Bar_Prt_Col_Start.Location = New System.Drawing.Point(163, 206)
        Me.Bar_Prt_Col_Start.Name = "Bar_Prt_Col_Start"
        Me.Bar_Prt_Col_Start.Size = New System.Drawing.Size(42, 21)
        Me.Bar_Prt_Col_Start.TabIndex = 293
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label48.Location = New System.Drawing.Point(19, 260)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(108, 16)
        Me.Label48.TabIndex = 297
        Me.Label48.Text = "Row Next Row Adjust"
        '
        'BarcodeCreator
        '
        Me.BarcodeCreator.AutoSize = True
        Me.BarcodeCreator.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BarcodeCreator.Location = New System.Drawing.Point(19, 333)
        Me.BarcodeCreator.Name = "BarcodeCreator"
        Me.BarcodeCreator.Size = New System.Drawing.Size(79, 16)
        Me.BarcodeCreator.TabIndex = 278
        Me.BarcodeCreator.Text = "BarcodeCreator"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label46.Location = New System.Drawing.Point(18, 207)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(107, 16)
        Me.Label46.TabIndex = 294
        Me.Label46.Text = "Row  First Copy Start"
        '
        'Bar_Prt_Col_Adjust
        '
        Me.Bar_Prt_Col_Adjust.Location = New System.Drawing.Point(163, 233)
        Me.Bar_Prt_Col_Adjust.Name = "Bar_Prt_Col_Adjust"
        Me.Bar_Prt_Col_Adjust.Size = New System.Drawing.Size(42, 21)
        Me.Bar_Prt_Col_Adjust.TabIndex = 296
        '
        'BarcodeFileNameCreate
        '
        Me.BarcodeFileNameCreate.AutoSize = True
        Me.BarcodeFileNameCreate.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BarcodeFileNameCreate.Location = New System.Drawing.Point(19, 312)
        Me.BarcodeFileNameCreate.Name = "BarcodeFileNameCreate"
        Me.BarcodeFileNameCreate.Size = New System.Drawing.Size(117, 16)
        Me.BarcodeFileNameCreate.TabIndex = 276
        Me.BarcodeFileNameCreate.Text = "BarcodeFileNameCreate"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label47.Location = New System.Drawing.Point(19, 233)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(124, 16)
        Me.Label47.TabIndex = 295
        Me.Label47.Text = "Row Next Column Adjust"
        '
        'Barcode_PictureBox
        '
        Me.Barcode_PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Barcode_PictureBox.Location = New System.Drawing.Point(489, 227)
        Me.Barcode_PictureBox.Name = "Barcode_PictureBox"
        Me.Barcode_PictureBox.Size = New System.Drawing.Size(388, 342)
        Me.Barcode_PictureBox.TabIndex = 0
        Me.Barcode_PictureBox.TabStop = False
        '
        'Bar_PrintView_Button8
        '
        Me.Bar_PrintView_Button8.Location = New System.Drawing.Point(243, 224)
        Me.Bar_PrintView_Button8.Name = "Bar_PrintView_Button8"
        Me.Bar_PrintView_Button8.Size = New System.Drawing.Size(92, 30)
        Me.Bar_PrintView_Button8.TabIndex = 299
        Me.Bar_PrintView_Button8.Text = "PRINT VIEW"
        Me.Bar_PrintView_Button8.UseVisualStyleBackColor = True
        '
        'BAR_PRINTButton
        '
        Me.BAR_PRINTButton.Location = New System.Drawing.Point(345, 224)
        Me.BAR_PRINTButton.Name = "BAR_PRINTButton"
        Me.BAR_PRINTButton.Size = New System.Drawing.Size(89, 29)
        Me.BAR_PRINTButton.TabIndex = 289
        Me.BAR_PRINTButton.Text = "PRINT"
        Me.BAR_PRINTButton.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label39.Location = New System.Drawing.Point(276, 266)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(67, 16)
        Me.Label39.TabIndex = 284
        Me.Label39.Text = "No of Copies"
        '
        'NoofCopies
        '
        Me.NoofCopies.Location = New System.Drawing.Point(365, 263)
        Me.NoofCopies.Name = "NoofCopies"
        Me.NoofCopies.Size = New System.Drawing.Size(69, 21)
        Me.NoofCopies.TabIndex = 283
        '
        'Save_Barcode_Setting
        '
        Me.Save_Barcode_Setting.Location = New System.Drawing.Point(5, 224)
        Me.Save_Barcode_Setting.Name = "Save_Barcode_Setting"
        Me.Save_Barcode_Setting.Size = New System.Drawing.Size(112, 30)
        Me.Save_Barcode_Setting.TabIndex = 279
        Me.Save_Barcode_Setting.Text = "Save Setting"
        Me.Save_Barcode_Setting.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtInput)
        Me.Panel1.Controls.Add(Me.SP3RadioButton3)
        Me.Panel1.Controls.Add(Me.picBarcode)
        Me.Panel1.Controls.Add(Me.cboLength)
        Me.Panel1.Controls.Add(Me.SP2RadioButton2)
        Me.Panel1.Controls.Add(Me.cboSize)
        Me.Panel1.Controls.Add(Me.SP1RadioButton1)
        Me.Panel1.Controls.Add(Me.MSPorMRP)
        Me.Panel1.Controls.Add(Me.TestMa)
        Me.Panel1.Controls.Add(Me.MRPRadioButton)
        Me.Panel1.Controls.Add(Me.MSPRadioButton)
        Me.Panel1.Controls.Add(Me.txtDataToEncode)
        Me.Panel1.Controls.Add(Me.ItemBarcodeRadioButton)
        Me.Panel1.Controls.Add(Me.ItemCodeRadioButton)
        Me.Panel1.Controls.Add(Me.TxtBarcode)
        Me.Panel1.Controls.Add(Me.ImagePrintCB)
        Me.Panel1.Controls.Add(Me.comboPaperSize)
        Me.Panel1.Controls.Add(Me.cboPrinter)
        Me.Panel1.Controls.Add(Me.NoofPagePrintLabel)
        Me.Panel1.Controls.Add(Me.PrintSetup_DataGridView_Show)
        Me.Panel1.Location = New System.Drawing.Point(851, 441)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(632, 230)
        Me.Panel1.TabIndex = 277
        Me.Panel1.Visible = False
        '
        'txtInput
        '
        Me.txtInput.Location = New System.Drawing.Point(396, 211)
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(147, 21)
        Me.txtInput.TabIndex = 306
        '
        'SP3RadioButton3
        '
        Me.SP3RadioButton3.AutoSize = True
        Me.SP3RadioButton3.Location = New System.Drawing.Point(485, 4)
        Me.SP3RadioButton3.Name = "SP3RadioButton3"
        Me.SP3RadioButton3.Size = New System.Drawing.Size(44, 20)
        Me.SP3RadioButton3.TabIndex = 89
        Me.SP3RadioButton3.Text = "SP3"
        Me.SP3RadioButton3.UseVisualStyleBackColor = True
        '
        'picBarcode
        '
        Me.picBarcode.Location = New System.Drawing.Point(393, 113)
        Me.picBarcode.Name = "picBarcode"
        Me.picBarcode.Size = New System.Drawing.Size(150, 58)
        Me.picBarcode.TabIndex = 305
        Me.picBarcode.TabStop = False
        '
        'cboLength
        '
        Me.cboLength.Location = New System.Drawing.Point(473, 184)
        Me.cboLength.Name = "cboLength"
        Me.cboLength.Size = New System.Drawing.Size(62, 21)
        Me.cboLength.TabIndex = 304
        Me.cboLength.Text = "100"
        '
        'SP2RadioButton2
        '
        Me.SP2RadioButton2.AutoSize = True
        Me.SP2RadioButton2.Location = New System.Drawing.Point(393, 4)
        Me.SP2RadioButton2.Name = "SP2RadioButton2"
        Me.SP2RadioButton2.Size = New System.Drawing.Size(44, 20)
        Me.SP2RadioButton2.TabIndex = 88
        Me.SP2RadioButton2.Text = "SP2"
        Me.SP2RadioButton2.UseVisualStyleBackColor = True
        '
        'cboSize
        '
        Me.cboSize.Location = New System.Drawing.Point(408, 184)
        Me.cboSize.Name = "cboSize"
        Me.cboSize.Size = New System.Drawing.Size(53, 21)
        Me.cboSize.TabIndex = 303
        Me.cboSize.Text = "10"
        '
        'SP1RadioButton1
        '
        Me.SP1RadioButton1.AutoSize = True
        Me.SP1RadioButton1.Location = New System.Drawing.Point(308, 5)
        Me.SP1RadioButton1.Name = "SP1RadioButton1"
        Me.SP1RadioButton1.Size = New System.Drawing.Size(44, 20)
        Me.SP1RadioButton1.TabIndex = 87
        Me.SP1RadioButton1.Text = "SP1"
        Me.SP1RadioButton1.UseVisualStyleBackColor = True
        '
        'MSPorMRP
        '
        Me.MSPorMRP.Location = New System.Drawing.Point(11, 3)
        Me.MSPorMRP.Name = "MSPorMRP"
        Me.MSPorMRP.ReadOnly = True
        Me.MSPorMRP.Size = New System.Drawing.Size(127, 21)
        Me.MSPorMRP.TabIndex = 86
        '
        'TestMa
        '
        Me.TestMa.Location = New System.Drawing.Point(28, 178)
        Me.TestMa.Name = "TestMa"
        Me.TestMa.Size = New System.Drawing.Size(75, 23)
        Me.TestMa.TabIndex = 302
        Me.TestMa.Text = "Test New Barcode"
        Me.TestMa.UseVisualStyleBackColor = True
        '
        'MRPRadioButton
        '
        Me.MRPRadioButton.AutoSize = True
        Me.MRPRadioButton.Location = New System.Drawing.Point(230, 5)
        Me.MRPRadioButton.Name = "MRPRadioButton"
        Me.MRPRadioButton.Size = New System.Drawing.Size(47, 20)
        Me.MRPRadioButton.TabIndex = 69
        Me.MRPRadioButton.Text = "MRP"
        Me.MRPRadioButton.UseVisualStyleBackColor = True
        '
        'MSPRadioButton
        '
        Me.MSPRadioButton.AutoSize = True
        Me.MSPRadioButton.Checked = True
        Me.MSPRadioButton.Location = New System.Drawing.Point(158, 5)
        Me.MSPRadioButton.Name = "MSPRadioButton"
        Me.MSPRadioButton.Size = New System.Drawing.Size(47, 20)
        Me.MSPRadioButton.TabIndex = 68
        Me.MSPRadioButton.TabStop = True
        Me.MSPRadioButton.Text = "MSP"
        Me.MSPRadioButton.UseVisualStyleBackColor = True
        '
        'txtDataToEncode
        '
        Me.txtDataToEncode.Location = New System.Drawing.Point(15, 30)
        Me.txtDataToEncode.Name = "txtDataToEncode"
        Me.txtDataToEncode.ReadOnly = True
        Me.txtDataToEncode.Size = New System.Drawing.Size(123, 21)
        Me.txtDataToEncode.TabIndex = 275
        '
        'ItemBarcodeRadioButton
        '
        Me.ItemBarcodeRadioButton.AutoSize = True
        Me.ItemBarcodeRadioButton.Location = New System.Drawing.Point(159, 32)
        Me.ItemBarcodeRadioButton.Name = "ItemBarcodeRadioButton"
        Me.ItemBarcodeRadioButton.Size = New System.Drawing.Size(86, 20)
        Me.ItemBarcodeRadioButton.TabIndex = 273
        Me.ItemBarcodeRadioButton.TabStop = True
        Me.ItemBarcodeRadioButton.Text = "Item Barcode"
        Me.ItemBarcodeRadioButton.UseVisualStyleBackColor = True
        '
        'ItemCodeRadioButton
        '
        Me.ItemCodeRadioButton.AutoSize = True
        Me.ItemCodeRadioButton.Checked = True
        Me.ItemCodeRadioButton.Location = New System.Drawing.Point(263, 32)
        Me.ItemCodeRadioButton.Name = "ItemCodeRadioButton"
        Me.ItemCodeRadioButton.Size = New System.Drawing.Size(72, 20)
        Me.ItemCodeRadioButton.TabIndex = 274
        Me.ItemCodeRadioButton.TabStop = True
        Me.ItemCodeRadioButton.Text = "Item Code"
        Me.ItemCodeRadioButton.UseVisualStyleBackColor = True
        '
        'TxtBarcode
        '
        Me.TxtBarcode.Location = New System.Drawing.Point(93, 57)
        Me.TxtBarcode.Multiline = True
        Me.TxtBarcode.Name = "TxtBarcode"
        Me.TxtBarcode.Size = New System.Drawing.Size(64, 30)
        Me.TxtBarcode.TabIndex = 272
        Me.TxtBarcode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ImagePrintCB
        '
        Me.ImagePrintCB.AutoSize = True
        Me.ImagePrintCB.Location = New System.Drawing.Point(192, 56)
        Me.ImagePrintCB.Name = "ImagePrintCB"
        Me.ImagePrintCB.Size = New System.Drawing.Size(91, 20)
        Me.ImagePrintCB.TabIndex = 287
        Me.ImagePrintCB.Text = "ImagePrintCB"
        Me.ImagePrintCB.UseVisualStyleBackColor = True
        '
        'comboPaperSize
        '
        Me.comboPaperSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboPaperSize.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.comboPaperSize.FormattingEnabled = True
        Me.comboPaperSize.Location = New System.Drawing.Point(28, 207)
        Me.comboPaperSize.Name = "comboPaperSize"
        Me.comboPaperSize.Size = New System.Drawing.Size(246, 24)
        Me.comboPaperSize.TabIndex = 286
        '
        'cboPrinter
        '
        Me.cboPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrinter.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboPrinter.FormattingEnabled = True
        Me.cboPrinter.Location = New System.Drawing.Point(28, 237)
        Me.cboPrinter.Name = "cboPrinter"
        Me.cboPrinter.Size = New System.Drawing.Size(247, 24)
        Me.cboPrinter.TabIndex = 285
        '
        'NoofPagePrintLabel
        '
        Me.NoofPagePrintLabel.AutoSize = True
        Me.NoofPagePrintLabel.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.NoofPagePrintLabel.Location = New System.Drawing.Point(318, 60)
        Me.NoofPagePrintLabel.Name = "NoofPagePrintLabel"
        Me.NoofPagePrintLabel.Size = New System.Drawing.Size(81, 16)
        Me.NoofPagePrintLabel.TabIndex = 288
        Me.NoofPagePrintLabel.Text = "No of PagePrint"
        '
        'PrintSetup_DataGridView_Show
        '
        Me.PrintSetup_DataGridView_Show.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PrintSetup_DataGridView_Show.Location = New System.Drawing.Point(15, 107)
        Me.PrintSetup_DataGridView_Show.Name = "PrintSetup_DataGridView_Show"
        Me.PrintSetup_DataGridView_Show.Size = New System.Drawing.Size(201, 64)
        Me.PrintSetup_DataGridView_Show.TabIndex = 280
        '
        'De_PrintSetup_Main_DataGridView1
        '
        Me.De_PrintSetup_Main_DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_PrintSetup_Main_DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.De_Print_M_DG_Type, Me.De_Print_M_DG_TextName, Me.De_Print_M_DG_Name, Me.De_Print_M_DG_RsW_Data, Me.De_Print_M_DG_All_Page_LastPage, Me.De_Print_M_DG_PostFix, Me.De_Print_M_DG_X, Me.De_Print_M_DG_Y, Me.De_Print_M_DG_Width, Me.De_Print_M_DG_Height, Me.De_Print_M_DG_Height_img, Me.De_Print_M_DG_WidthImg, Me.De_Print_M_DG_FontSize, Me.De_Print_M_DG_Font, Me.De_Print_M_DG_FontStyle, Me.De_Print_M_DG_FontColor, Me.De_Print_M_DG_BG_Color, Me.De_Print_M_DG_Alignment, Me.De_Print_M_DG_RowAdj, Me.De_Print_M_DG_SL, Me.De_Print_M_DG_FileLocation})
        Me.De_PrintSetup_Main_DataGridView1.Location = New System.Drawing.Point(5, 3)
        Me.De_PrintSetup_Main_DataGridView1.Name = "De_PrintSetup_Main_DataGridView1"
        Me.De_PrintSetup_Main_DataGridView1.Size = New System.Drawing.Size(805, 212)
        Me.De_PrintSetup_Main_DataGridView1.TabIndex = 271
        '
        'De_Print_M_DG_Type
        '
        Me.De_Print_M_DG_Type.HeaderText = "Type"
        Me.De_Print_M_DG_Type.Items.AddRange(New Object() {"TEXT", "IMAGE", "MSP", "MRP", "SP1", "SP2", "SP3", "ITEAM NAME", "ITEAM NAME_2", "ITEAM NAME_3", "ITEAM CODE", "ITEAM BARCODE", "ADDL_TEXT", "", "Purd_Product", "Purd_Code", "Purd_Barcode", "Purd_Qty", "Purd_MSP", "Purd_MRP", "Purd_SPrice01", "Purd_SPrice02", "Purd_SPrice03", "Purd_Exp_Date", "Purd_Date_Extra_1", "Purd_Field1", "Purd_Field2", "Purd_Field3", "Purd_Warranty", "Purd_ItemNameLocalLangEng", "Purd_SerialNo", "Purd_Other1", "Purd_Other2", "Purd_Other3"})
        Me.De_Print_M_DG_Type.Name = "De_Print_M_DG_Type"
        Me.De_Print_M_DG_Type.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Print_M_DG_Type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'De_Print_M_DG_TextName
        '
        Me.De_Print_M_DG_TextName.HeaderText = "Text /ImageName.extn/PreFix"
        Me.De_Print_M_DG_TextName.Name = "De_Print_M_DG_TextName"
        Me.De_Print_M_DG_TextName.Width = 200
        '
        'De_Print_M_DG_Name
        '
        Me.De_Print_M_DG_Name.HeaderText = "Name"
        Me.De_Print_M_DG_Name.Items.AddRange(New Object() {"BARCODE", "TEXT", "TEXT-VALUE", "TEXT_IMAGE", "IMAGE-VALUE", "BARCODE-IMAGE", "BARCODE-IMG&Text", "QRCODE-IMAGE"})
        Me.De_Print_M_DG_Name.Name = "De_Print_M_DG_Name"
        Me.De_Print_M_DG_Name.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Print_M_DG_Name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'De_Print_M_DG_RsW_Data
        '
        Me.De_Print_M_DG_RsW_Data.HeaderText = "Rs_DATA"
        Me.De_Print_M_DG_RsW_Data.Items.AddRange(New Object() {"Amount in Words", "DATA", "DATA_Rounded_2", "DATA_Rd-###,###", "DATA_Rd-#####.##", "DATA_Rd-###,###.##"})
        Me.De_Print_M_DG_RsW_Data.Name = "De_Print_M_DG_RsW_Data"
        Me.De_Print_M_DG_RsW_Data.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Print_M_DG_RsW_Data.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Print_M_DG_RsW_Data.Width = 130
        '
        'De_Print_M_DG_All_Page_LastPage
        '
        Me.De_Print_M_DG_All_Page_LastPage.HeaderText = "All / Last"
        Me.De_Print_M_DG_All_Page_LastPage.Items.AddRange(New Object() {"All Pages", "Last Page", "Last Page-EndRowControl", "All Pages-EndRowControl", "Add Iteam Row End Value", "Add Iteam+AddedRow End Value", "No Print"})
        Me.De_Print_M_DG_All_Page_LastPage.Name = "De_Print_M_DG_All_Page_LastPage"
        Me.De_Print_M_DG_All_Page_LastPage.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Print_M_DG_All_Page_LastPage.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Print_M_DG_All_Page_LastPage.Width = 150
        '
        'De_Print_M_DG_PostFix
        '
        Me.De_Print_M_DG_PostFix.HeaderText = "PostFix"
        Me.De_Print_M_DG_PostFix.Name = "De_Print_M_DG_PostFix"
        Me.De_Print_M_DG_PostFix.Width = 50
        '
        'De_Print_M_DG_X
        '
        Me.De_Print_M_DG_X.HeaderText = "X"
        Me.De_Print_M_DG_X.Name = "De_Print_M_DG_X"
        Me.De_Print_M_DG_X.Width = 40
        '
        'De_Print_M_DG_Y
        '
        Me.De_Print_M_DG_Y.HeaderText = "Y"
        Me.De_Print_M_DG_Y.Name = "De_Print_M_DG_Y"
        Me.De_Print_M_DG_Y.Width = 40
        '
        'De_Print_M_DG_Width
        '
        Me.De_Print_M_DG_Width.HeaderText = "W/X2"
        Me.De_Print_M_DG_Width.Name = "De_Print_M_DG_Width"
        Me.De_Print_M_DG_Width.Width = 30
        '
        'De_Print_M_DG_Height
        '
        Me.De_Print_M_DG_Height.HeaderText = "H/Y2"
        Me.De_Print_M_DG_Height.Name = "De_Print_M_DG_Height"
        Me.De_Print_M_DG_Height.Width = 30
        '
        'De_Print_M_DG_Height_img
        '
        Me.De_Print_M_DG_Height_img.HeaderText = "H/Img"
        Me.De_Print_M_DG_Height_img.Name = "De_Print_M_DG_Height_img"
        Me.De_Print_M_DG_Height_img.Width = 30
        '
        'De_Print_M_DG_WidthImg
        '
        Me.De_Print_M_DG_WidthImg.HeaderText = "W/Img"
        Me.De_Print_M_DG_WidthImg.Name = "De_Print_M_DG_WidthImg"
        Me.De_Print_M_DG_WidthImg.Width = 30
        '
        'De_Print_M_DG_FontSize
        '
        Me.De_Print_M_DG_FontSize.HeaderText = "FontSize"
        Me.De_Print_M_DG_FontSize.Name = "De_Print_M_DG_FontSize"
        Me.De_Print_M_DG_FontSize.Width = 50
        '
        'De_Print_M_DG_Font
        '
        Me.De_Print_M_DG_Font.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.De_Print_M_DG_Font.HeaderText = "Font Name"
        Me.De_Print_M_DG_Font.Items.AddRange(New Object() {"Agency FB", "Antiqua", "Architect", "Arial", "BankFuturistic", "BankGothic", "Blackletter", "Blagovest", "Bookman Old Style", "Calibri", "Comic Sans MS", "Consolas", "Courier", "Courier New", "Cursive", "Code 128", "Decorative", "Fantasy", "Fraktur", "Frosty", "Garamond", "Georgia", "Helvetica", "Impact", "Minion", "Modern", "Monospace", "Open Sans", "Palatino", "Roman", "Sans-serif", "Serif", "Script", "Swiss", "Times", "Times New Roman", "Tw Cen MT", "Verdana"})
        Me.De_Print_M_DG_Font.Name = "De_Print_M_DG_Font"
        Me.De_Print_M_DG_Font.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Print_M_DG_Font.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Print_M_DG_Font.Width = 70
        '
        'De_Print_M_DG_FontStyle
        '
        Me.De_Print_M_DG_FontStyle.HeaderText = "FontStyle"
        Me.De_Print_M_DG_FontStyle.Items.AddRange(New Object() {"Bold", "Regular", "Italic", "Strikeout", "Underline"})
        Me.De_Print_M_DG_FontStyle.Name = "De_Print_M_DG_FontStyle"
        Me.De_Print_M_DG_FontStyle.Width = 70
        '
        'De_Print_M_DG_FontColor
        '
        Me.De_Print_M_DG_FontColor.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.De_Print_M_DG_FontColor.HeaderText = "FontColor"
        Me.De_Print_M_DG_FontColor.Items.AddRange(New Object() {"#000000", "#FFFFFF", "#B0171F", "#DC143C", "#FFB6C1", "#FFAEB9", "#EEA2AD", "#CD8C95", "#8B5F65", "#FFC0CB", "#FFB5C5", "#EEA9B8", "#CD919E", "#8B636C", "#DB7093", "#FF82AB", "#EE799F", "#CD6889", "#8B475D", "#FFF0F5", "#EEE0E5", "#CDC1C5", "#8B8386", "#FF3E96", "#EE3A8C", "#CD3278", "#8B2252", "#FF69B4", "#FF6EB4", "#EE6AA7", "#CD6090", "#8B3A62", "#872657", "#FF1493", "#EE1289", "#CD1076", "#8B0A50", "#FF34B3", "#EE30A7", "#CD2990", "#8B1C62", "#C71585", "#D02090", "#DA70D6", "#FF83FA", "#EE7AE9", "#CD69C9", "#8B4789", "#D8BFD8", "#FFE1FF", "#EED2EE", "#CDB5CD", "#8B7B8B", "#FFBBFF", "#EEAEEE", "#CD96CD", "#8B668B", "#DDA0DD", "#EE82EE", "#FF00FF", "#EE00EE", "#CD00CD", "#8B008B", "#800080", "#BA55D3", "#E066FF", "#D15FEE", "#B452CD", "#7A378B", "#9400D3", "#9932CC", "#BF3EFF", "#B23AEE", "#9A32CD", "#68228B", "#4B0082", "#8A2BE2", "#9B30FF", "#912CEE", "#7D26CD", "#551A8B", "#9370DB", "#AB82FF", "#9F79EE", "#8968CD", "#5D478B", "#483D8B", "#8470FF", "#7B68EE", "#6A5ACD", "#836FFF", "#7A67EE", "#6959CD", "#473C8B", "#F8F8FF", "#E6E6FA", "#0000FF", "#0000EE", "#0000CD", "#00008B", "#000080", "#191970", "#3D59AB", "#4169E1", "#4876FF", "#436EEE", "#3A5FCD", "#27408B", "#6495ED", "#B0C4DE", "#CAE1FF", "#BCD2EE", "#A2B5CD", "#6E7B8B", "#778899", "#708090", "#C6E2FF", "#B9D3EE", "#9FB6CD", "#6C7B8B", "#1E90FF", "#1C86EE", "#1874CD", "#104E8B", "#F0F8FF", "#4682B4", "#63B8FF", "#5CACEE", "#4F94CD", "#36648B", "#87CEFA", "#B0E2FF", "#A4D3EE", "#8DB6CD", "#607B8B", "#87CEFF", "#7EC0EE", "#6CA6CD", "#4A708B", "#87CEEB", "#00BFFF", "#00B2EE", "#009ACD", "#00688B", "#33A1C9", "#ADD8E6", "#BFEFFF", "#B2DFEE", "#9AC0CD", "#68838B", "#B0E0E6", "#98F5FF", "#8EE5EE", "#7AC5CD", "#53868B", "#00F5FF", "#00E5EE", "#00C5CD", "#00868B", "#5F9EA0", "#00CED1", "#F0FFFF", "#E0EEEE", "#C1CDCD", "#838B8B", "#E0FFFF", "#D1EEEE", "#B4CDCD", "#7A8B8B", "#BBFFFF", "#AEEEEE", "#96CDCD", "#668B8B", "#2F4F4F", "#97FFFF", "#8DEEEE", "#79CDCD", "#528B8B", "#00FFFF", "#00EEEE", "#00CDCD", "#008B8B", "#008080", "#48D1CC", "#20B2AA", "#03A89E", "#40E0D0", "#808A87", "#00C78C", "#7FFFD4", "#76EEC6", "#66CDAA", "#458B74", "#00FA9A", "#F5FFFA", "#00FF7F", "#00EE76", "#00CD66", "#008B45", "#3CB371", "#54FF9F", "#4EEE94", "#43CD80", "#2E8B57", "#00C957", "#BDFCC9", "#3D9140", "#F0FFF0", "#E0EEE0", "#C1CDC1", "#838B83", "#8FBC8F", "#C1FFC1", "#B4EEB4", "#9BCD9B", "#698B69", "#98FB98", "#9AFF9A", "#90EE90", "#7CCD7C", "#548B54", "#32CD32", "#228B22", "#00FF00", "#00EE00", "#00CD00", "#008B00", "#008000", "#006400", "#308014", "#7CFC00", "#7FFF00", "#76EE00", "#66CD00", "#458B00", "#ADFF2F", "#CAFF70", "#BCEE68", "#A2CD5A", "#6E8B3D", "#556B2F", "#6B8E23", "#C0FF3E", "#B3EE3A", "#9ACD32", "#698B22", "#FFFFF0", "#EEEEE0", "#CDCDC1", "#8B8B83", "#F5F5DC", "#FFFFE0", "#EEEED1", "#CDCDB4", "#8B8B7A", "#FAFAD2", "#FFFF00", "#EEEE00", "#CDCD00", "#8B8B00", "#808069", "#808000", "#BDB76B", "#FFF68F", "#EEE685", "#CDC673", "#8B864E", "#F0E68C", "#EEE8AA", "#FFFACD", "#EEE9BF", "#CDC9A5", "#8B8970", "#FFEC8B", "#EEDC82", "#CDBE70", "#8B814C", "#E3CF57", "#FFD700", "#EEC900", "#CDAD00", "#8B7500", "#FFF8DC", "#EEE8CD", "#CDC8B1", "#8B8878", "#DAA520", "#FFC125", "#EEB422", "#CD9B1D", "#8B6914", "#B8860B", "#FFB90F", "#EEAD0E", "#CD950C", "#8B6508", "#FFA500", "#EE9A00", "#CD8500", "#8B5A00", "#FFFAF0", "#FDF5E6", "#F5DEB3", "#FFE7BA", "#EED8AE", "#CDBA96", "#8B7E66", "#FFE4B5", "#FFEFD5", "#FFEBCD", "#FFDEAD", "#EECFA1", "#CDB38B", "#8B795E", "#FCE6C9", "#D2B48C", "#9C661F", "#FF9912", "#FAEBD7", "#FFEFDB", "#EEDFCC", "#CDC0B0", "#8B8378", "#DEB887", "#FFD39B", "#EEC591", "#CDAA7D", "#8B7355", "#FFE4C4", "#EED5B7", "#CDB79E", "#8B7D6B", "#E3A869", "#ED9121", "#FF8C00", "#FF7F00", "#EE7600", "#CD6600", "#8B4500", "#FF8000", "#FFA54F", "#EE9A49", "#CD853F", "#8B5A2B", "#FAF0E6", "#FFDAB9", "#EECBAD", "#CDAF95", "#8B7765", "#FFF5EE", "#EEE5DE", "#CDC5BF", "#8B8682", "#F4A460", "#C76114", "#D2691E", "#FF7F24", "#EE7621", "#CD661D", "#8B4513", "#292421", "#FF7D40", "#FF6103", "#8A360F", "#A0522D", "#FF8247", "#EE7942", "#CD6839", "#8B4726", "#FFA07A", "#EE9572", "#CD8162", "#8B5742", "#FF7F50", "#FF4500", "#EE4000", "#CD3700", "#8B2500", "#5E2612", "#E9967A", "#FF8C69", "#EE8262", "#CD7054", "#8B4C39", "#FF7256", "#EE6A50", "#CD5B45", "#8B3E2F", "#8A3324", "#FF6347", "#EE5C42", "#CD4F39", "#8B3626", "#FA8072", "#FFE4E1", "#EED5D2", "#CDB7B5", "#8B7D7B", "#FFFAFA", "#EEE9E9", "#CDC9C9", "#8B8989", "#BC8F8F", "#FFC1C1", "#EEB4B4", "#CD9B9B", "#8B6969", "#F08080", "#CD5C5C", "#FF6A6A", "#EE6363", "#8B3A3A", "#CD5555", "#A52A2A", "#FF4040", "#EE3B3B", "#CD3333", "#8B2323", "#B22222", "#FF3030", "#EE2C2C", "#CD2626", "#8B1A1A", "#FF0000", "#EE0000", "#CD0000", "#8B0000", "#800000", "#8E388E", "#7171C6", "#7D9EC0", "#388E8E", "#71C671", "#8E8E38", "#C5C1AA", "#C67171", "#555555", "#1E1E1E", "#282828", "#515151", "#5B5B5B", "#848484", "#8E8E8E", "#AAAAAA", "#B7B7B7", "#C1C1C1", "#EAEAEA", "#F4F4F4", "#FFFFFF", "#F5F5F5", "#DCDCDC", "#D3D3D3", "#C0C0C0", "#A9A9A9", "#808080", "#696969", "#000000", "#FCFCFC", "#FAFAFA", "#F7F7F7", "#F5F5F5", "#F2F2F2", "#F0F0F0", "#EDEDED", "#EBEBEB", "#E8E8E8", "#E5E5E5", "#E3E3E3", "#E0E0E0", "#DEDEDE", "#DBDBDB", "#D9D9D9", "#D6D6D6", "#D4D4D4", "#D1D1D1", "#CFCFCF", "#CCCCCC", "#C9C9C9", "#C7C7C7", "#C4C4C4", "#C2C2C2", "#BFBFBF", "#BDBDBD", "#BABABA", "#B8B8B8", "#B5B5B5", "#B3B3B3", "#B0B0B0", "#ADADAD", "#ABABAB", "#A8A8A8", "#A6A6A6", "#A3A3A3", "#A1A1A1", "#9E9E9E", "#9C9C9C", "#999999", "#969696", "#949494", "#919191", "#8F8F8F", "#8C8C8C", "#8A8A8A", "#878787", "#858585", "#828282", "#7F7F7F", "#7D7D7D", "#7A7A7A", "#787878", "#757575", "#737373", "#707070", "#6E6E6E", "#6B6B6B", "#696969", "#666666", "#636363", "#616161", "#5E5E5E", "#5C5C5C", "#595959", "#575757", "#545454", "#525252", "#4F4F4F", "#4D4D4D", "#4A4A4A", "#474747", "#454545", "#424242", "#404040", "#3D3D3D", "#3B3B3B", "#383838", "#363636", "#333333", "#303030", "#2E2E2E", "#2B2B2B", "#292929", "#262626", "#242424", "#212121", "#1F1F1F", "#1C1C1C", "#1A1A1A", "#171717", "#141414", "#121212", "#0F0F0F", "#0D0D0D", "#0A0A0A", "#080808", "#050505", "#030303"})
        Me.De_Print_M_DG_FontColor.Name = "De_Print_M_DG_FontColor"
        Me.De_Print_M_DG_FontColor.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Print_M_DG_FontColor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Print_M_DG_FontColor.Width = 70
        '
        'De_Print_M_DG_BG_Color
        '
        Me.De_Print_M_DG_BG_Color.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.De_Print_M_DG_BG_Color.DisplayStyleForCurrentCellOnly = True
        Me.De_Print_M_DG_BG_Color.HeaderText = "BG Color"
    End Sub

End Class
