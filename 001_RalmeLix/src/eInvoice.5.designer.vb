Partial Class eInvoice
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()

        '
        'ToolTip_ALL
        '
        ToolTip_ALL.SetToolTip(DefaultSignImage_CB, "Enable/ Default Sign image to Print.")
        '
        'DefaultSignImage_CB
        '
        DefaultSignImage_CB.UseVisualStyleBackColor = True
        '
        'Label228
        '
        Label228.AutoSize = True
        Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label228.ForeColor = System.Drawing.Color.Black
        Label228.Location = New System.Drawing.Point(104, 76)
        Label228.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label228.Name = "Label228"
        Label228.Size = New System.Drawing.Size(39, 15)
        Label228.TabIndex = 469
        Label228.Text = "AADR"
        '
        'TCS_PAN_Link
        '
        TCS_PAN_Link.Location = New System.Drawing.Point(40, 75)
        TCS_PAN_Link.Margin = New System.Windows.Forms.Padding(4)
        TCS_PAN_Link.Name = "TCS_PAN_Link"
        TCS_PAN_Link.ReadOnly = True
        TCS_PAN_Link.Size = New System.Drawing.Size(64, 22)
        TCS_PAN_Link.TabIndex = 468
        TCS_PAN_Link.Text = "Tax4_No"
        '
        'Label227
        '
        Label227.AutoSize = True
        Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label227.ForeColor = System.Drawing.Color.Black
        Label227.Location = New System.Drawing.Point(1, 78)
        Label227.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label227.Name = "Label227"
        Label227.Size = New System.Drawing.Size(31, 15)
        Label227.TabIndex = 467
        Label227.Text = "PAN"
        '
        'TCS_Percent_TB
        '
        TCS_Percent_TB.Location = New System.Drawing.Point(96, 17)
        TCS_Percent_TB.Margin = New System.Windows.Forms.Padding(4)
        TCS_Percent_TB.Name = "TCS_Percent_TB"
        TCS_Percent_TB.Size = New System.Drawing.Size(48, 22)
        TCS_Percent_TB.TabIndex = 466
        '
        'Label226
        '
        Label226.AutoSize = True
        Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label226.ForeColor = System.Drawing.Color.Black
        Label226.Location = New System.Drawing.Point(69, 20)
        Label226.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label226.Name = "Label226"
        Label226.Size = New System.Drawing.Size(18, 15)
        Label226.TabIndex = 465
        Label226.Text = "%"
        '
        'TCS_AC_Head
        '
        TCS_AC_Head.Location = New System.Drawing.Point(87, 46)
        TCS_AC_Head.Margin = New System.Windows.Forms.Padding(4)
        TCS_AC_Head.Name = "TCS_AC_Head"
        TCS_AC_Head.Size = New System.Drawing.Size(76, 22)
        TCS_AC_Head.TabIndex = 464
        TCS_AC_Head.Text = "11750"
        '
        'Label225
        '
        Label225.AutoSize = True
        Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label225.ForeColor = System.Drawing.Color.Black
        Label225.Location = New System.Drawing.Point(8, 48)
        Label225.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label225.Name = "Label225"
        Label225.Size = New System.Drawing.Size(56, 15)
        Label225.TabIndex = 463
        Label225.Text = "A/c Head"
        '
        'TCS_CheckBox
        '
        TCS_CheckBox.AutoSize = True
        TCS_CheckBox.Location = New System.Drawing.Point(12, 21)
        TCS_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        TCS_CheckBox.Name = "TCS_CheckBox"
        TCS_CheckBox.Size = New System.Drawing.Size(51, 20)
        TCS_CheckBox.TabIndex = 426
        TCS_CheckBox.Text = "TCS"
        TCS_CheckBox.UseVisualStyleBackColor = True
        '
        'De_RD_SelectNothing
        '
        De_RD_SelectNothing.AutoSize = True
        De_RD_SelectNothing.Location = New System.Drawing.Point(8, 132)
        De_RD_SelectNothing.Margin = New System.Windows.Forms.Padding(4)
        De_RD_SelectNothing.Name = "De_RD_SelectNothing"
        De_RD_SelectNothing.Size = New System.Drawing.Size(89, 20)
        De_RD_SelectNothing.TabIndex = 248
        De_RD_SelectNothing.Text = "SelectNothing"
        De_RD_SelectNothing.UseVisualStyleBackColor = True
        '
        'De_RD_Vendor
        '
        De_RD_Vendor.AutoSize = True
        De_RD_Vendor.Location = New System.Drawing.Point(8, 58)
        De_RD_Vendor.Margin = New System.Windows.Forms.Padding(4)
        De_RD_Vendor.Name = "De_RD_Vendor"
        De_RD_Vendor.Size = New System.Drawing.Size(60, 20)
        De_RD_Vendor.TabIndex = 1
        De_RD_Vendor.Text = "Vendor"
        De_RD_Vendor.UseVisualStyleBackColor = True
        '
        'De_ShowPriceSelection_CheckBox
        '
        De_ShowPriceSelection_CheckBox.AutoSize = True
        De_ShowPriceSelection_CheckBox.Location = New System.Drawing.Point(191, 212)
        De_ShowPriceSelection_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        De_ShowPriceSelection_CheckBox.Name = "De_ShowPriceSelection_CheckBox"
        De_ShowPriceSelection_CheckBox.Size = New System.Drawing.Size(150, 20)
        De_ShowPriceSelection_CheckBox.TabIndex = 435
        De_ShowPriceSelection_CheckBox.Text = "Show Price Selection"
        De_ShowPriceSelection_CheckBox.UseVisualStyleBackColor = True
        '
        'De_Composite_Invoice_CB
        '
        De_Composite_Invoice_CB.AutoSize = True
        De_Composite_Invoice_CB.Location = New System.Drawing.Point(86, 41)
        De_Composite_Invoice_CB.Margin = New System.Windows.Forms.Padding(4)
        De_Composite_Invoice_CB.Name = "De_Composite_Invoice_CB"
        De_Composite_Invoice_CB.Size = New System.Drawing.Size(131, 20)
        De_Composite_Invoice_CB.TabIndex = 433
        De_Composite_Invoice_CB.Text = "Composite Invoice"
        De_Composite_Invoice_CB.UseVisualStyleBackColor = True
        '
        'De_RD_Customer
        '
        De_RD_Customer.AutoSize = True
        De_RD_Customer.Checked = True
        De_RD_Customer.Location = New System.Drawing.Point(8, 26)
        De_RD_Customer.Margin = New System.Windows.Forms.Padding(4)
        De_RD_Customer.Name = "De_RD_Customer"
        De_RD_Customer.Size = New System.Drawing.Size(70, 20)
        De_RD_Customer.TabIndex = 0
        De_RD_Customer.TabStop = True
        De_RD_Customer.Text = "Customer"
        De_RD_Customer.UseVisualStyleBackColor = True
        '
        'Select_GroupBox1
        '
        Select_GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Select_GroupBox1.Controls.Add(De_RD_Customer)
        Select_GroupBox1.Controls.Add(De_RD_Vendor)
        Select_GroupBox1.Controls.Add(De_RD_SelectNothing)
        Select_GroupBox1.Controls.Add(De_RD_Department)
        Select_GroupBox1.Location = New System.Drawing.Point(685, 11)
        Select_GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Select_GroupBox1.Name = "Select_GroupBox1"
        Select_GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Select_GroupBox1.Size = New System.Drawing.Size(214, 175)
        Select_GroupBox1.TabIndex = 499
        Select_GroupBox1.TabStop = False
        Select_GroupBox1.Text = "Default Select"
        '
        'De_PriceDefault_LB
        '
        De_PriceDefault_LB.AutoSize = True
        De_PriceDefault_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        De_PriceDefault_LB.ForeColor = System.Drawing.Color.Black
        De_PriceDefault_LB.Location = New System.Drawing.Point(12, 128)
        De_PriceDefault_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        De_PriceDefault_LB.Name = "De_PriceDefault_LB"
        De_PriceDefault_LB.Size = New System.Drawing.Size(117, 15)
        De_PriceDefault_LB.TabIndex = 311
        De_PriceDefault_LB.Text = "Default Price Select "
        '
        'De_PriceDefault_ComboBox
        '
        De_PriceDefault_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        De_PriceDefault_ComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        De_PriceDefault_ComboBox.FormattingEnabled = True
        De_PriceDefault_ComboBox.Items.AddRange(New Object() {"MSP", "MRP", "SPrice01", "SPrice02", "SPrice03", "Nothing"})
        De_PriceDefault_ComboBox.Location = New System.Drawing.Point(138, 125)
        De_PriceDefault_ComboBox.Margin = New System.Windows.Forms.Padding(4)
        De_PriceDefault_ComboBox.Name = "De_PriceDefault_ComboBox"
        De_PriceDefault_ComboBox.Size = New System.Drawing.Size(109, 24)
        De_PriceDefault_ComboBox.TabIndex = 310
        '
        'De_PriceIncludedTax_CB
        '
        De_PriceIncludedTax_CB.AutoSize = True
        De_PriceIncludedTax_CB.Location = New System.Drawing.Point(16, 97)
        De_PriceIncludedTax_CB.Margin = New System.Windows.Forms.Padding(4)
        De_PriceIncludedTax_CB.Name = "De_PriceIncludedTax_CB"
        De_PriceIncludedTax_CB.Size = New System.Drawing.Size(180, 20)
        De_PriceIncludedTax_CB.TabIndex = 312
        De_PriceIncludedTax_CB.Text = "Selected Price Include Tax"
        De_PriceIncludedTax_CB.UseVisualStyleBackColor = True
        '
        'Search_CVNameAnyPart_CB
        '
        Search_CVNameAnyPart_CB.AutoSize = True
        Search_CVNameAnyPart_CB.Checked = True
        Search_CVNameAnyPart_CB.CheckState = System.Windows.Forms.CheckState.Checked
        Search_CVNameAnyPart_CB.Location = New System.Drawing.Point(21, 124)
        Search_CVNameAnyPart_CB.Margin = New System.Windows.Forms.Padding(4)
        Search_CVNameAnyPart_CB.Name = "Search_CVNameAnyPart_CB"
        Search_CVNameAnyPart_CB.Size = New System.Drawing.Size(146, 20)
        Search_CVNameAnyPart_CB.TabIndex = 450
        Search_CVNameAnyPart_CB.Text = "CV Search Mob Any Part"
        Search_CVNameAnyPart_CB.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        GroupBox17.BackColor = System.Drawing.Color.LightSteelBlue
        GroupBox17.Controls.Add(RowNo_AlignData_LineStart_LB)
        GroupBox17.Controls.Add(End_AlignedDataPrint_TB)
        GroupBox17.Controls.Add(End_AlignedDataPrint_LB)
        GroupBox17.Controls.Add(RowNo_AlignData_LB)
        GroupBox17.Controls.Add(AD_Label_LB)
        GroupBox17.Controls.Add(ADMaxSize_TB)
        GroupBox17.Controls.Add(Label277)
        GroupBox17.Location = New System.Drawing.Point(593, 14)
        GroupBox17.Margin = New System.Windows.Forms.Padding(4)
        GroupBox17.Name = "GroupBox17"
        GroupBox17.Padding = New System.Windows.Forms.Padding(4)
        GroupBox17.Size = New System.Drawing.Size(361, 87)
        GroupBox17.TabIndex = 481
        GroupBox17.TabStop = False
        GroupBox17.Text = "Alilgned DATA"
        '
        'RowNo_AlignData_LineStart_LB
        '
        RowNo_AlignData_LineStart_LB.AllowDrop = True
        RowNo_AlignData_LineStart_LB.AutoSize = True
        RowNo_AlignData_LineStart_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RowNo_AlignData_LineStart_LB.ForeColor = System.Drawing.Color.Black
        RowNo_AlignData_LineStart_LB.Location = New System.Drawing.Point(136, 54)
        RowNo_AlignData_LineStart_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RowNo_AlignData_LineStart_LB.Name = "RowNo_AlignData_LineStart_LB"
        RowNo_AlignData_LineStart_LB.Size = New System.Drawing.Size(56, 15)
        RowNo_AlignData_LineStart_LB.TabIndex = 464
        RowNo_AlignData_LineStart_LB.Text = "LineStart"
        '
        'End_AlignedDataPrint_TB
        '
        End_AlignedDataPrint_TB.Location = New System.Drawing.Point(280, 50)
        End_AlignedDataPrint_TB.Margin = New System.Windows.Forms.Padding(4)
        End_AlignedDataPrint_TB.Multiline = True
        End_AlignedDataPrint_TB.Name = "End_AlignedDataPrint_TB"
        End_AlignedDataPrint_TB.ReadOnly = True
        End_AlignedDataPrint_TB.Size = New System.Drawing.Size(51, 24)
        End_AlignedDataPrint_TB.TabIndex = 463
        '
        'End_AlignedDataPrint_LB
        '
        End_AlignedDataPrint_LB.Location = New System.Drawing.Point(279, 12)
        End_AlignedDataPrint_LB.Margin = New System.Windows.Forms.Padding(4)
        End_AlignedDataPrint_LB.Multiline = True
        End_AlignedDataPrint_LB.Name = "End_AlignedDataPrint_LB"
        End_AlignedDataPrint_LB.ReadOnly = True
        End_AlignedDataPrint_LB.Size = New System.Drawing.Size(51, 24)
        End_AlignedDataPrint_LB.TabIndex = 462
        '
        'RowNo_AlignData_LB
        '
        RowNo_AlignData_LB.AutoSize = True
        RowNo_AlignData_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RowNo_AlignData_LB.ForeColor = System.Drawing.Color.Black
        RowNo_AlignData_LB.Location = New System.Drawing.Point(215, 55)
        RowNo_AlignData_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RowNo_AlignData_LB.Name = "RowNo_AlignData_LB"
        RowNo_AlignData_LB.Size = New System.Drawing.Size(48, 15)
        RowNo_AlignData_LB.TabIndex = 461
        RowNo_AlignData_LB.Text = "RowNo"
        '
        'AD_Label_LB
        '
        AD_Label_LB.AutoSize = True
        AD_Label_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AD_Label_LB.ForeColor = System.Drawing.Color.Black
        AD_Label_LB.Location = New System.Drawing.Point(20, 55)
        AD_Label_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AD_Label_LB.Name = "AD_Label_LB"
        AD_Label_LB.Size = New System.Drawing.Size(40, 15)
        AD_Label_LB.TabIndex = 459
        AD_Label_LB.Text = "I.Field"
        '
        'ADMaxSize_TB
        '
        ADMaxSize_TB.Location = New System.Drawing.Point(149, 26)
        ADMaxSize_TB.Margin = New System.Windows.Forms.Padding(4)
        ADMaxSize_TB.Name = "ADMaxSize_TB"
        ADMaxSize_TB.Size = New System.Drawing.Size(56, 22)
        ADMaxSize_TB.TabIndex = 457
        '
        'Label277
        '
        Label277.AutoSize = True
        Label277.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label277.ForeColor = System.Drawing.Color.Black
        Label277.Location = New System.Drawing.Point(20, 26)
        Label277.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label277.Name = "Label277"
        Label277.Size = New System.Drawing.Size(92, 15)
        Label277.TabIndex = 456
        Label277.Text = "Label Max Size"
        '
        'Lan_MaGroupBox11
        '
        Lan_MaGroupBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Lan_MaGroupBox11.Controls.Add(Label165)
        Lan_MaGroupBox11.Controls.Add(Lang_Row_No_TextBox)
        Lan_MaGroupBox11.Controls.Add(Retail_Lang_Option_CheckBox)
        Lan_MaGroupBox11.Location = New System.Drawing.Point(924, 22)
        Lan_MaGroupBox11.Margin = New System.Windows.Forms.Padding(4)
        Lan_MaGroupBox11.Name = "Lan_MaGroupBox11"
        Lan_MaGroupBox11.Padding = New System.Windows.Forms.Padding(4)
        Lan_MaGroupBox11.Size = New System.Drawing.Size(220, 64)
        Lan_MaGroupBox11.TabIndex = 495
        Lan_MaGroupBox11.TabStop = False
        Lan_MaGroupBox11.Text = "Language Single Option"
        Lan_MaGroupBox11.Visible = False
        '
        'Label165
        '
        Label165.AutoSize = True
        Label165.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label165.ForeColor = System.Drawing.Color.Black
        Label165.Location = New System.Drawing.Point(5, 42)
        Label165.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label165.Name = "Label165"
        Label165.Size = New System.Drawing.Size(117, 16)
        Label165.TabIndex = 452
        Label165.Text = "Item Row No Print Setting"
        '
        'Lang_Row_No_TextBox
        '
        Lang_Row_No_TextBox.Location = New System.Drawing.Point(171, 34)
        Lang_Row_No_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Lang_Row_No_TextBox.Name = "Lang_Row_No_TextBox"
        Lang_Row_No_TextBox.Size = New System.Drawing.Size(37, 22)
        Lang_Row_No_TextBox.TabIndex = 451
        Lang_Row_No_TextBox.Text = "0"
        '
        'Retail_Lang_Option_CheckBox
        '
        Retail_Lang_Option_CheckBox.AutoSize = True
        Retail_Lang_Option_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Retail_Lang_Option_CheckBox.Location = New System.Drawing.Point(7, 21)
        Retail_Lang_Option_CheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Retail_Lang_Option_CheckBox.Name = "Retail_Lang_Option_CheckBox"
        Retail_Lang_Option_CheckBox.Size = New System.Drawing.Size(108, 17)
        Retail_Lang_Option_CheckBox.TabIndex = 421
        Retail_Lang_Option_CheckBox.Text = "Language Option"
        Retail_Lang_Option_CheckBox.UseVisualStyleBackColor = True
        '
        'Print_TabPage3
        '
        Print_TabPage3.Controls.Add(De_Pr_VC_DataGridView1)
        Print_TabPage3.Location = New System.Drawing.Point(4, 22)
        Print_TabPage3.Margin = New System.Windows.Forms.Padding(4)
        Print_TabPage3.Name = "Print_TabPage3"
        Print_TabPage3.Padding = New System.Windows.Forms.Padding(4)
        Print_TabPage3.Size = New System.Drawing.Size(863, 514)
        Print_TabPage3.TabIndex = 2
        Print_TabPage3.Text = "Customer / Vender  Detial and Main Data"
        Print_TabPage3.UseVisualStyleBackColor = True
        '
        'De_Pr_VC_DataGridView1
        '
        De_Pr_VC_DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        De_Pr_VC_DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {De_Pr_VC_TitleMain, De_Pr_VC_Title, De_Pr_VC_DBName, De_Pr_VC_X, De_Pr_VC_Y, De_Pr_VC_W, De_Pr_VC_H, De_Pr_VC_FontSize, De_Pr_VC_FontName, De_Pr_VC_FontColor, De_Pr_VC_FontStyle, De_Pr_VC_BackColor, De_Pr_VC_Alignment, De_Pr_VC_Area, De_Pr_VC_PrintorNo})
        De_Pr_VC_DataGridView1.Location = New System.Drawing.Point(13, 14)
        De_Pr_VC_DataGridView1.Margin = New System.Windows.Forms.Padding(4)
        De_Pr_VC_DataGridView1.Name = "De_Pr_VC_DataGridView1"
        De_Pr_VC_DataGridView1.RowTemplate.Height = 24
        De_Pr_VC_DataGridView1.Size = New System.Drawing.Size(411, 112)
        De_Pr_VC_DataGridView1.TabIndex = 271
        '
        'De_Pr_VC_TitleMain
        '
        De_Pr_VC_TitleMain.HeaderText = "TitleMain"
        De_Pr_VC_TitleMain.Name = "De_Pr_VC_TitleMain"
        '
        'De_Pr_VC_Title
        '
        De_Pr_VC_Title.HeaderText = "Title"
        De_Pr_VC_Title.Name = "De_Pr_VC_Title"
        '
        'De_Pr_VC_DBName
        '
        De_Pr_VC_DBName.HeaderText = "DBName"
        De_Pr_VC_DBName.Name = "De_Pr_VC_DBName"
        De_Pr_VC_DBName.ReadOnly = True
        De_Pr_VC_DBName.Width = 150
        '
        'De_Pr_VC_X
        '
        De_Pr_VC_X.HeaderText = "X"
        De_Pr_VC_X.Name = "De_Pr_VC_X"
        De_Pr_VC_X.Width = 40
        '
        'De_Pr_VC_Y
        '
        De_Pr_VC_Y.HeaderText = "Y"
        De_Pr_VC_Y.Name = "De_Pr_VC_Y"
        De_Pr_VC_Y.Width = 40
        '
        'De_Pr_VC_W
        '
        De_Pr_VC_W.HeaderText = "W"
        De_Pr_VC_W.Name = "De_Pr_VC_W"
        De_Pr_VC_W.Width = 40
        '
        'De_Pr_VC_H
        '
        De_Pr_VC_H.HeaderText = "H"
        De_Pr_VC_H.Name = "De_Pr_VC_H"
        De_Pr_VC_H.Width = 40
        '
        'De_Pr_VC_FontSize
        '
        De_Pr_VC_FontSize.HeaderText = "FontSize"
        De_Pr_VC_FontSize.Name = "De_Pr_VC_FontSize"
        De_Pr_VC_FontSize.Width = 60
        '
        'De_Pr_VC_FontName
        '
        De_Pr_VC_FontName.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        De_Pr_VC_FontName.HeaderText = "FontName"
        De_Pr_VC_FontName.Name = "De_Pr_VC_FontName"
        De_Pr_VC_FontName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        De_Pr_VC_FontName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'De_Pr_VC_FontColor
        '
        De_Pr_VC_FontColor.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        De_Pr_VC_FontColor.HeaderText = "FontColor"
        De_Pr_VC_FontColor.Items.AddRange(New Object() {"#000000", "#FFFFFF", "#B0171F", "#DC143C", "#FFB6C1", "#FFAEB9", "#EEA2AD", "#CD8C95", "#8B5F65", "#FFC0CB", "#FFB5C5", "#EEA9B8", "#CD919E", "#8B636C", "#DB7093", "#FF82AB", "#EE799F", "#CD6889", "#8B475D", "#FFF0F5", "#EEE0E5", "#CDC1C5", "#8B8386", "#FF3E96", "#EE3A8C", "#CD3278", "#8B2252", "#FF69B4", "#FF6EB4", "#EE6AA7", "#CD6090", "#8B3A62", "#872657", "#FF1493", "#EE1289", "#CD1076", "#8B0A50", "#FF34B3", "#EE30A7", "#CD2990", "#8B1C62", "#C71585", "#D02090", "#DA70D6", "#FF83FA", "#EE7AE9", "#CD69C9", "#8B4789", "#D8BFD8", "#FFE1FF", "#EED2EE", "#CDB5CD", "#8B7B8B", "#FFBBFF", "#EEAEEE", "#CD96CD", "#8B668B", "#DDA0DD", "#EE82EE", "#FF00FF", "#EE00EE", "#CD00CD", "#8B008B", "#800080", "#BA55D3", "#E066FF", "#D15FEE", "#B452CD", "#7A378B", "#9400D3", "#9932CC", "#BF3EFF", "#B23AEE", "#9A32CD", "#68228B", "#4B0082", "#8A2BE2", "#9B30FF", "#912CEE", "#7D26CD", "#551A8B", "#9370DB", "#AB82FF", "#9F79EE", "#8968CD", "#5D478B", "#483D8B", "#8470FF", "#7B68EE", "#6A5ACD", "#836FFF", "#7A67EE", "#6959CD", "#473C8B", "#F8F8FF", "#E6E6FA", "#0000FF", "#0000EE", "#0000CD", "#00008B", "#000080", "#191970", "#3D59AB", "#4169E1", "#4876FF", "#436EEE", "#3A5FCD", "#27408B", "#6495ED", "#B0C4DE", "#CAE1FF", "#BCD2EE", "#A2B5CD", "#6E7B8B", "#778899", "#708090", "#C6E2FF", "#B9D3EE", "#9FB6CD", "#6C7B8B", "#1E90FF", "#1C86EE", "#1874CD", "#104E8B", "#F0F8FF", "#4682B4", "#63B8FF", "#5CACEE", "#4F94CD", "#36648B", "#87CEFA", "#B0E2FF", "#A4D3EE", "#8DB6CD", "#607B8B", "#87CEFF", "#7EC0EE", "#6CA6CD", "#4A708B", "#87CEEB", "#00BFFF", "#00B2EE", "#009ACD", "#00688B", "#33A1C9", "#ADD8E6", "#BFEFFF", "#B2DFEE", "#9AC0CD", "#68838B", "#B0E0E6", "#98F5FF", "#8EE5EE", "#7AC5CD", "#53868B", "#00F5FF", "#00E5EE", "#00C5CD", "#00868B", "#5F9EA0", "#00CED1", "#F0FFFF", "#E0EEEE", "#C1CDCD", "#838B8B", "#E0FFFF", "#D1EEEE", "#B4CDCD", "#7A8B8B", "#BBFFFF", "#AEEEEE", "#96CDCD", "#668B8B", "#2F4F4F", "#97FFFF", "#8DEEEE", "#79CDCD", "#528B8B", "#00FFFF", "#00EEEE", "#00CDCD", "#008B8B", "#008080", "#48D1CC", "#20B2AA", "#03A89E", "#40E0D0", "#808A87", "#00C78C", "#7FFFD4", "#76EEC6", "#66CDAA", "#458B74", "#00FA9A", "#F5FFFA", "#00FF7F", "#00EE76", "#00CD66", "#008B45", "#3CB371", "#54FF9F", "#4EEE94", "#43CD80", "#2E8B57", "#00C957", "#BDFCC9", "#3D9140", "#F0FFF0", "#E0EEE0", "#C1CDC1", "#838B83", "#8FBC8F", "#C1FFC1", "#B4EEB4", "#9BCD9B", "#698B69", "#98FB98", "#9AFF9A", "#90EE90", "#7CCD7C", "#548B54", "#32CD32", "#228B22", "#00FF00", "#00EE00", "#00CD00", "#008B00", "#008000", "#006400", "#308014", "#7CFC00", "#7FFF00", "#76EE00", "#66CD00", "#458B00", "#ADFF2F", "#CAFF70", "#BCEE68", "#A2CD5A", "#6E8B3D", "#556B2F", "#6B8E23", "#C0FF3E", "#B3EE3A", "#9ACD32", "#698B22", "#FFFFF0", "#EEEEE0", "#CDCDC1", "#8B8B83", "#F5F5DC", "#FFFFE0", "#EEEED1", "#CDCDB4", "#8B8B7A", "#FAFAD2", "#FFFF00", "#EEEE00", "#CDCD00", "#8B8B00", "#808069", "#808000", "#BDB76B", "#FFF68F", "#EEE685", "#CDC673", "#8B864E", "#F0E68C", "#EEE8AA", "#FFFACD", "#EEE9BF", "#CDC9A5", "#8B8970", "#FFEC8B", "#EEDC82", "#CDBE70", "#8B814C", "#E3CF57", "#FFD700", "#EEC900", "#CDAD00", "#8B7500", "#FFF8DC", "#EEE8CD", "#CDC8B1", "#8B8878", "#DAA520", "#FFC125", "#EEB422", "#CD9B1D", "#8B6914", "#B8860B", "#FFB90F", "#EEAD0E", "#CD950C", "#8B6508", "#FFA500", "#EE9A00", "#CD8500", "#8B5A00", "#FFFAF0", "#FDF5E6", "#F5DEB3", "#FFE7BA", "#EED8AE", "#CDBA96", "#8B7E66", "#FFE4B5", "#FFEFD5", "#FFEBCD", "#FFDEAD", "#EECFA1", "#CDB38B", "#8B795E", "#FCE6C9", "#D2B48C", "#9C661F", "#FF9912", "#FAEBD7", "#FFEFDB", "#EEDFCC", "#CDC0B0", "#8B8378", "#DEB887", "#FFD39B", "#EEC591", "#CDAA7D", "#8B7355", "#FFE4C4", "#EED5B7", "#CDB79E", "#8B7D6B", "#E3A869", "#ED9121", "#FF8C00", "#FF7F00", "#EE7600", "#CD6600", "#8B4500", "#FF8000", "#FFA54F", "#EE9A49", "#CD853F", "#8B5A2B", "#FAF0E6", "#FFDAB9", "#EECBAD", "#CDAF95", "#8B7765", "#FFF5EE", "#EEE5DE", "#CDC5BF", "#8B8682", "#F4A460", "#C76114", "#D2691E", "#FF7F24", "#EE7621", "#CD661D", "#8B4513", "#292421", "#FF7D40", "#FF6103", "#8A360F", "#A0522D", "#FF8247", "#EE7942", "#CD6839", "#8B4726", "#FFA07A", "#EE9572", "#CD8162", "#8B5742", "#FF7F50", "#FF4500", "#EE4000", "#CD3700", "#8B2500", "#5E2612", "#E9967A", "#FF8C69", "#EE8262", "#CD7054", "#8B4C39", "#FF7256", "#EE6A50", "#CD5B45", "#8B3E2F", "#8A3324", "#FF6347", "#EE5C42", "#CD4F39", "#8B3626", "#FA8072", "#FFE4E1", "#EED5D2", "#CDB7B5", "#8B7D7B", "#FFFAFA", "#EEE9E9", "#CDC9C9", "#8B8989", "#BC8F8F", "#FFC1C1", "#EEB4B4", "#CD9B9B", "#8B6969", "#F08080", "#CD5C5C", "#FF6A6A", "#EE6363", "#8B3A3A", "#CD5555", "#A52A2A", "#FF4040", "#EE3B3B", "#CD3333", "#8B2323", "#B22222", "#FF3030", "#EE2C2C", "#CD2626", "#8B1A1A", "#FF0000", "#EE0000", "#CD0000", "#8B0000", "#800000", "#8E388E", "#7171C6", "#7D9EC0", "#388E8E", "#71C671", "#8E8E38", "#C5C1AA", "#C67171", "#555555", "#1E1E1E", "#282828", "#515151", "#5B5B5B", "#848484", "#8E8E8E", "#AAAAAA", "#B7B7B7", "#C1C1C1", "#EAEAEA", "#F4F4F4", "#FFFFFF", "#F5F5F5", "#DCDCDC", "#D3D3D3", "#C0C0C0", "#A9A9A9", "#808080", "#696969", "#000000", "#FCFCFC", "#FAFAFA", "#F7F7F7", "#F5F5F5", "#F2F2F2", "#F0F0F0", "#EDEDED", "#EBEBEB", "#E8E8E8", "#E5E5E5", "#E3E3E3", "#E0E0E0", "#DEDEDE", "#DBDBDB", "#D9D9D9", "#D6D6D6", "#D4D4D4", "#D1D1D1", "#CFCFCF", "#CCCCCC", "#C9C9C9", "#C7C7C7", "#C4C4C4", "#C2C2C2", "#BFBFBF", "#BDBDBD", "#BABABA", "#B8B8B8", "#B5B5B5", "#B3B3B3", "#B0B0B0", "#ADADAD", "#ABABAB", "#A8A8A8", "#A6A6A6", "#A3A3A3", "#A1A1A1", "#9E9E9E", "#9C9C9C", "#999999", "#969696", "#949494", "#919191", "#8F8F8F", "#8C8C8C", "#8A8A8A", "#878787", "#858585", "#828282", "#7F7F7F", "#7D7D7D", "#7A7A7A", "#787878", "#757575", "#737373", "#707070", "#6E6E6E", "#6B6B6B", "#696969", "#666666", "#636363", "#616161", "#5E5E5E", "#5C5C5C", "#595959", "#575757", "#545454", "#525252", "#4F4F4F", "#4D4D4D", "#4A4A4A", "#474747", "#454545", "#424242", "#404040", "#3D3D3D", "#3B3B3B", "#383838", "#363636", "#333333", "#303030", "#2E2E2E", "#2B2B2B", "#292929", "#262626", "#242424", "#212121", "#1F1F1F", "#1C1C1C", "#1A1A1A", "#171717", "#141414", "#121212", "#0F0F0F", "#0D0D0D", "#0A0A0A", "#080808", "#050505", "#030303"})
        De_Pr_VC_FontColor.Name = "De_Pr_VC_FontColor"
        De_Pr_VC_FontColor.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        De_Pr_VC_FontColor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        De_Pr_VC_FontColor.Width = 80
        '
        'De_Pr_VC_FontStyle
        '
        De_Pr_VC_FontStyle.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        De_Pr_VC_FontStyle.HeaderText = "FontStyle"
        De_Pr_VC_FontStyle.Items.AddRange(New Object() {"Bold", "Regular", "Italic", "Strikeout", "Underline"})
        De_Pr_VC_FontStyle.Name = "De_Pr_VC_FontStyle"
        De_Pr_VC_FontStyle.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        De_Pr_VC_FontStyle.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        De_Pr_VC_FontStyle.Width = 80
        '
        'De_Pr_VC_BackColor
        '
        De_Pr_VC_BackColor.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        De_Pr_VC_BackColor.HeaderText = "BG"
        De_Pr_VC_BackColor.Items.AddRange(New Object() {"#000000", "#FFFFFF", "#00FFFFFF", "#B0171F", "#DC143C", "#FFB6C1", "#FFAEB9", "#EEA2AD", "#CD8C95", "#8B5F65", "#FFC0CB", "#FFB5C5", "#EEA9B8", "#CD919E", "#8B636C", "#DB7093", "#FF82AB", "#EE799F", "#CD6889", "#8B475D", "#FFF0F5", "#EEE0E5", "#CDC1C5", "#8B8386", "#FF3E96", "#EE3A8C", "#CD3278", "#8B2252", "#FF69B4", "#FF6EB4", "#EE6AA7", "#CD6090", "#8B3A62", "#872657", "#FF1493", "#EE1289", "#CD1076", "#8B0A50", "#FF34B3", "#EE30A7", "#CD2990", "#8B1C62", "#C71585", "#D02090", "#DA70D6", "#FF83FA", "#EE7AE9", "#CD69C9", "#8B4789", "#D8BFD8", "#FFE1FF", "#EED2EE", "#CDB5CD", "#8B7B8B", "#FFBBFF", "#EEAEEE", "#CD96CD", "#8B668B", "#DDA0DD", "#EE82EE", "#FF00FF", "#EE00EE", "#CD00CD", "#8B008B", "#800080", "#BA55D3", "#E066FF", "#D15FEE", "#B452CD", "#7A378B", "#9400D3", "#9932CC", "#BF3EFF", "#B23AEE", "#9A32CD", "#68228B", "#4B0082", "#8A2BE2", "#9B30FF", "#912CEE", "#7D26CD", "#551A8B", "#9370DB", "#AB82FF", "#9F79EE", "#8968CD", "#5D478B", "#483D8B", "#8470FF", "#7B68EE", "#6A5ACD", "#836FFF", "#7A67EE", "#6959CD", "#473C8B", "#F8F8FF", "#E6E6FA", "#0000FF", "#0000EE", "#0000CD", "#00008B", "#000080", "#191970", "#3D59AB", "#4169E1", "#4876FF", "#436EEE", "#3A5FCD", "#27408B", "#6495ED", "#B0C4DE", "#CAE1FF", "#BCD2EE", "#A2B5CD", "#6E7B8B", "#778899", "#708090", "#C6E2FF", "#B9D3EE", "#9FB6CD", "#6C7B8B", "#1E90FF", "#1C86EE", "#1874CD", "#104E8B", "#F0F8FF", "#4682B4", "#63B8FF", "#5CACEE", "#4F94CD", "#36648B", "#87CEFA", "#B0E2FF", "#A4D3EE", "#8DB6CD", "#607B8B", "#87CEFF", "#7EC0EE", "#6CA6CD", "#4A708B", "#87CEEB", "#00BFFF", "#00B2EE", "#009ACD", "#00688B", "#33A1C9", "#ADD8E6", "#BFEFFF", "#B2DFEE", "#9AC0CD", "#68838B", "#B0E0E6", "#98F5FF", "#8EE5EE", "#7AC5CD", "#53868B", "#00F5FF", "#00E5EE", "#00C5CD", "#00868B", "#5F9EA0", "#00CED1", "#F0FFFF", "#E0EEEE", "#C1CDCD", "#838B8B", "#E0FFFF", "#D1EEEE", "#B4CDCD", "#7A8B8B", "#BBFFFF", "#AEEEEE", "#96CDCD", "#668B8B", "#2F4F4F", "#97FFFF", "#8DEEEE", "#79CDCD", "#528B8B", "#00FFFF", "#00EEEE", "#00CDCD", "#008B8B", "#008080", "#48D1CC", "#20B2AA", "#03A89E", "#40E0D0", "#808A87", "#00C78C", "#7FFFD4", "#76EEC6", "#66CDAA", "#458B74", "#00FA9A", "#F5FFFA", "#00FF7F", "#00EE76", "#00CD66", "#008B45", "#3CB371", "#54FF9F", "#4EEE94", "#43CD80", "#2E8B57", "#00C957", "#BDFCC9", "#3D9140", "#F0FFF0", "#E0EEE0", "#C1CDC1", "#838B83", "#8FBC8F", "#C1FFC1", "#B4EEB4", "#9BCD9B", "#698B69", "#98FB98", "#9AFF9A", "#90EE90", "#7CCD7C", "#548B54", "#32CD32", "#228B22", "#00FF00", "#00EE00", "#00CD00", "#008B00", "#008000", "#006400", "#308014", "#7CFC00", "#7FFF00", "#76EE00", "#66CD00", "#458B00", "#ADFF2F", "#CAFF70", "#BCEE68", "#A2CD5A", "#6E8B3D", "#556B2F", "#6B8E23", "#C0FF3E", "#B3EE3A", "#9ACD32", "#698B22", "#FFFFF0", "#EEEEE0", "#CDCDC1", "#8B8B83", "#F5F5DC", "#FFFFE0", "#EEEED1", "#CDCDB4", "#8B8B7A", "#FAFAD2", "#FFFF00", "#EEEE00", "#CDCD00", "#8B8B00", "#808069", "#808000", "#BDB76B", "#FFF68F", "#EEE685", "#CDC673", "#8B864E", "#F0E68C", "#EEE8AA", "#FFFACD", "#EEE9BF", "#CDC9A5", "#8B8970", "#FFEC8B", "#EEDC82", "#CDBE70", "#8B814C", "#E3CF57", "#FFD700", "#EEC900", "#CDAD00", "#8B7500", "#FFF8DC", "#EEE8CD", "#CDC8B1", "#8B8878", "#DAA520", "#FFC125", "#EEB422", "#CD9B1D", "#8B6914", "#B8860B", "#FFB90F", "#EEAD0E", "#CD950C", "#8B6508", "#FFA500", "#EE9A00", "#CD8500", "#8B5A00", "#FFFAF0", "#FDF5E6", "#F5DEB3", "#FFE7BA", "#EED8AE", "#CDBA96", "#8B7E66", "#FFE4B5", "#FFEFD5", "#FFEBCD", "#FFDEAD", "#EECFA1", "#CDB38B", "#8B795E", "#FCE6C9", "#D2B48C", "#9C661F", "#FF9912", "#FAEBD7", "#FFEFDB", "#EEDFCC", "#CDC0B0", "#8B8378", "#DEB887", "#FFD39B", "#EEC591", "#CDAA7D", "#8B7355", "#FFE4C4", "#EED5B7", "#CDB79E", "#8B7D6B", "#E3A869", "#ED9121", "#FF8C00", "#FF7F00", "#EE7600", "#CD6600", "#8B4500", "#FF8000", "#FFA54F", "#EE9A49", "#CD853F", "#8B5A2B", "#FAF0E6", "#FFDAB9", "#EECBAD", "#CDAF95", "#8B7765", "#FFF5EE", "#EEE5DE", "#CDC5BF", "#8B8682", "#F4A460", "#C76114", "#D2691E", "#FF7F24", "#EE7621", "#CD661D", "#8B4513", "#292421", "#FF7D40", "#FF6103", "#8A360F", "#A0522D", "#FF8247", "#EE7942", "#CD6839", "#8B4726", "#FFA07A", "#EE9572", "#CD8162", "#8B5742", "#FF7F50", "#FF4500", "#EE4000", "#CD3700", "#8B2500", "#5E2612", "#E9967A", "#FF8C69", "#EE8262", "#CD7054", "#8B4C39", "#FF7256", "#EE6A50", "#CD5B45", "#8B3E2F", "#8A3324", "#FF6347", "#EE5C42", "#CD4F39", "#8B3626", "#FA8072", "#FFE4E1", "#EED5D2", "#CDB7B5", "#8B7D7B", "#FFFAFA", "#EEE9E9", "#CDC9C9", "#8B8989", "#BC8F8F", "#FFC1C1", "#EEB4B4", "#CD9B9B", "#8B6969", "#F08080", "#CD5C5C", "#FF6A6A", "#EE6363", "#8B3A3A", "#CD5555", "#A52A2A", "#FF4040", "#EE3B3B", "#CD3333", "#8B2323", "#B22222", "#FF3030", "#EE2C2C", "#CD2626", "#8B1A1A", "#FF0000", "#EE0000", "#CD0000", "#8B0000", "#800000", "#8E388E", "#7171C6", "#7D9EC0", "#388E8E", "#71C671", "#8E8E38", "#C5C1AA", "#C67171", "#555555", "#1E1E1E", "#282828", "#515151", "#5B5B5B", "#848484", "#8E8E8E", "#AAAAAA", "#B7B7B7", "#C1C1C1", "#EAEAEA", "#F4F4F4", "#FFFFFF", "#F5F5F5", "#DCDCDC", "#D3D3D3", "#C0C0C0", "#A9A9A9", "#808080", "#696969", "#000000", "#FCFCFC", "#FAFAFA", "#F7F7F7", "#F5F5F5", "#F2F2F2", "#F0F0F0", "#EDEDED", "#EBEBEB", "#E8E8E8", "#E5E5E5", "#E3E3E3", "#E0E0E0", "#DEDEDE", "#DBDBDB", "#D9D9D9", "#D6D6D6", "#D4D4D4", "#D1D1D1", "#CFCFCF", "#CCCCCC", "#C9C9C9", "#C7C7C7", "#C4C4C4", "#C2C2C2", "#BFBFBF", "#BDBDBD", "#BABABA", "#B8B8B8", "#B5B5B5", "#B3B3B3", "#B0B0B0", "#ADADAD", "#ABABAB", "#A8A8A8", "#A6A6A6", "#A3A3A3", "#A1A1A1", "#9E9E9E", "#9C9C9C", "#999999", "#969696", "#949494", "#919191", "#8F8F8F", "#8C8C8C", "#8A8A8A", "#878787", "#858585", "#828282", "#7F7F7F", "#7D7D7D", "#7A7A7A", "#787878", "#757575", "#737373", "#707070", "#6E6E6E", "#6B6B6B", "#696969", "#666666", "#636363", "#616161", "#5E5E5E", "#5C5C5C", "#595959", "#575757", "#545454", "#525252", "#4F4F4F", "#4D4D4D", "#4A4A4A", "#474747", "#454545", "#424242", "#404040", "#3D3D3D", "#3B3B3B", "#383838", "#363636", "#333333", "#303030", "#2E2E2E", "#2B2B2B", "#292929", "#262626", "#242424", "#212121", "#1F1F1F", "#1C1C1C", "#1A1A1A", "#171717", "#141414", "#121212", "#0F0F0F", "#0D0D0D", "#0A0A0A", "#080808", "#050505", "#030303"})
        De_Pr_VC_BackColor.Name = "De_Pr_VC_BackColor"
        De_Pr_VC_BackColor.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        De_Pr_VC_BackColor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'De_Pr_VC_Alignment
        '
        De_Pr_VC_Alignment.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        De_Pr_VC_Alignment.HeaderText = "Alignment"
        De_Pr_VC_Alignment.Items.AddRange(New Object() {"Center", "Far", "Near"})
        De_Pr_VC_Alignment.Name = "De_Pr_VC_Alignment"
        De_Pr_VC_Alignment.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        De_Pr_VC_Alignment.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'De_Pr_VC_Area
        '
        De_Pr_VC_Area.HeaderText = "Area"
        De_Pr_VC_Area.Items.AddRange(New Object() {"", "Header_1", "Header_2", "Middle_1", "Middle_2", "Footer_1", "Footer_2"})
        De_Pr_VC_Area.Name = "De_Pr_VC_Area"
        De_Pr_VC_Area.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        De_Pr_VC_Area.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'De_Pr_VC_PrintorNo
        '
        De_Pr_VC_PrintorNo.HeaderText = "Print"
        De_Pr_VC_PrintorNo.Name = "De_Pr_VC_PrintorNo"
        De_Pr_VC_PrintorNo.ReadOnly = True
        De_Pr_VC_PrintorNo.Width = 60
        '
        'Prn_Footer2_TB
        '
        Prn_Footer2_TB.Location = New System.Drawing.Point(507, 100)
        Prn_Footer2_TB.Margin = New System.Windows.Forms.Padding(4)
        Prn_Footer2_TB.Name = "Prn_Footer2_TB"
        Prn_Footer2_TB.Size = New System.Drawing.Size(39, 20)
        Prn_Footer2_TB.TabIndex = 365
        Prn_Footer2_TB.Text = "0"
        Prn_Footer2_TB.UseWaitCursor = True
        '
        'Label218
        '
        Label218.AutoSize = True
        Label218.Location = New System.Drawing.Point(428, 103)
        Label218.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label218.Name = "Label218"
        Label218.Size = New System.Drawing.Size(49, 13)
        Label218.TabIndex = 364
        Label218.Text = "Footer_2"
        '
        'Label175
        '
        Label175.AutoSize = True
        Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label175.ForeColor = System.Drawing.Color.Black
        Label175.Location = New System.Drawing.Point(747, 20)
        Label175.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label175.Name = "Label175"
        Label175.Size = New System.Drawing.Size(42, 15)
        Label175.TabIndex = 361
        Label175.Text = "Footer"
        '
        'Show_Print_Format_Button
        '
        Show_Print_Format_Button.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Show_Print_Format_Button.Location = New System.Drawing.Point(1233, 47)
        Show_Print_Format_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Show_Print_Format_Button.Name = "Show_Print_Format_Button"
        Show_Print_Format_Button.Size = New System.Drawing.Size(81, 28)
        Show_Print_Format_Button.TabIndex = 357
        Show_Print_Format_Button.Tag = "New"
        Show_Print_Format_Button.Text = "Show Format"
        Show_Print_Format_Button.UseVisualStyleBackColor = True
        '
        'De_Footer_Start_TB
        '
        De_Footer_Start_TB.Location = New System.Drawing.Point(804, 15)
        De_Footer_Start_TB.Margin = New System.Windows.Forms.Padding(4)
        De_Footer_Start_TB.Name = "De_Footer_Start_TB"
        De_Footer_Start_TB.Size = New System.Drawing.Size(39, 20)
        De_Footer_Start_TB.TabIndex = 360
        De_Footer_Start_TB.Text = "800"
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label64.ForeColor = System.Drawing.Color.Black
        Label64.Location = New System.Drawing.Point(644, 100)
        Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(28, 15)
        Label64.TabIndex = 355
        Label64.Text = "Top"
        '
        'Temp3_DateTimePicker
        '
        Temp3_DateTimePicker.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Temp3_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Temp3_DateTimePicker.Location = New System.Drawing.Point(18, 400)
        Temp3_DateTimePicker.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Temp3_DateTimePicker.Name = "Temp3_DateTimePicker"
        Temp3_DateTimePicker.Size = New System.Drawing.Size(161, 23)
        Temp3_DateTimePicker.TabIndex = 516
        Temp3_DateTimePicker.TabStop = False
        Temp3_DateTimePicker.Visible = False
        '
        'Item_Details_ShowDG
        '
        Item_Details_ShowDG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Item_Details_ShowDG.Location = New System.Drawing.Point(26, 460)
        Item_Details_ShowDG.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Item_Details_ShowDG.Name = "Item_Details_ShowDG"
        Item_Details_ShowDG.Size = New System.Drawing.Size(296, 52)
        Item_Details_ShowDG.TabIndex = 515
        Item_Details_ShowDG.Visible = False
        '
        'While_DataGrid
        '
        While_DataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        While_DataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        While_DataGrid.Location = New System.Drawing.Point(14, 74)
        While_DataGrid.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        While_DataGrid.Name = "While_DataGrid"
        While_DataGrid.Size = New System.Drawing.Size(54, 52)
        While_DataGrid.TabIndex = 518
        While_DataGrid.Visible = False
        '
        'SVC_ItemStk_LB
        '
        SVC_ItemStk_LB.BackColor = System.Drawing.Color.White
        SVC_ItemStk_LB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        SVC_ItemStk_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SVC_ItemStk_LB.Location = New System.Drawing.Point(405, 0)
        SVC_ItemStk_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        SVC_ItemStk_LB.Name = "SVC_ItemStk_LB"
        SVC_ItemStk_LB.Size = New System.Drawing.Size(73, 19)
        SVC_ItemStk_LB.TabIndex = 123
        SVC_ItemStk_LB.Text = "ItemStk"
        SVC_ItemStk_LB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SVC_Stk_LB
        '
        SVC_Stk_LB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        SVC_Stk_LB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        SVC_Stk_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SVC_Stk_LB.Location = New System.Drawing.Point(324, 0)
        SVC_Stk_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        SVC_Stk_LB.Name = "SVC_Stk_LB"
        SVC_Stk_LB.Size = New System.Drawing.Size(73, 19)
        SVC_Stk_LB.TabIndex = 122
        SVC_Stk_LB.Text = "StkLB"
        SVC_Stk_LB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SVC_Select_Qty_LB
        '
        SVC_Select_Qty_LB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        SVC_Select_Qty_LB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        SVC_Select_Qty_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SVC_Select_Qty_LB.Location = New System.Drawing.Point(243, 0)
        SVC_Select_Qty_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        SVC_Select_Qty_LB.Name = "SVC_Select_Qty_LB"
        SVC_Select_Qty_LB.Size = New System.Drawing.Size(73, 19)
        SVC_Select_Qty_LB.TabIndex = 121
        SVC_Select_Qty_LB.Text = "Select_Qty_LB"
        SVC_Select_Qty_LB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'De_Stock_DataGridView
        '
        De_Stock_DataGridView.BackgroundColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Aqua
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        De_Stock_DataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        De_Stock_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        De_Stock_DataGridView.EnableHeadersVisualStyles = False
        De_Stock_DataGridView.Location = New System.Drawing.Point(5, 21)
        De_Stock_DataGridView.Margin = New System.Windows.Forms.Padding(4)
        De_Stock_DataGridView.Name = "De_Stock_DataGridView"
        De_Stock_DataGridView.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Aqua
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        De_Stock_DataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        De_Stock_DataGridView.RowHeadersVisible = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.OldLace
        De_Stock_DataGridView.RowsDefaultCellStyle = DataGridViewCellStyle6
        De_Stock_DataGridView.RowTemplate.Height = 24
        De_Stock_DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        De_Stock_DataGridView.Size = New System.Drawing.Size(191, 46)
        De_Stock_DataGridView.TabIndex = 120
        '
        'Stock_ViewGroupBox1
        '
        Stock_ViewGroupBox1.Controls.Add(SVC_ItemStk_LB)
        Stock_ViewGroupBox1.Controls.Add(SVC_Stk_LB)
        Stock_ViewGroupBox1.Controls.Add(SVC_Select_Qty_LB)
        Stock_ViewGroupBox1.Controls.Add(De_Stock_DataGridView)
        Stock_ViewGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Stock_ViewGroupBox1.Location = New System.Drawing.Point(739, 470)
        Stock_ViewGroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Stock_ViewGroupBox1.Name = "Stock_ViewGroupBox1"
        Stock_ViewGroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Stock_ViewGroupBox1.Size = New System.Drawing.Size(563, 71)
        Stock_ViewGroupBox1.TabIndex = 514
        Stock_ViewGroupBox1.TabStop = False
        Stock_ViewGroupBox1.Text = "Stock"
        Stock_ViewGroupBox1.Visible = False
        '
        'De_PrintSetup_Top
        '
        De_PrintSetup_Top.Location = New System.Drawing.Point(683, 96)
        De_PrintSetup_Top.Margin = New System.Windows.Forms.Padding(4)
        De_PrintSetup_Top.Name = "De_PrintSetup_Top"
        De_PrintSetup_Top.Size = New System.Drawing.Size(39, 20)
        De_PrintSetup_Top.TabIndex = 354
        De_PrintSetup_Top.Text = "0"
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label63.ForeColor = System.Drawing.Color.Black
        Label63.Location = New System.Drawing.Point(557, 98)
        Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(27, 15)
        Label63.TabIndex = 353
        Label63.Text = "Left"
        '
        'De_PrintSetup_Left
        '
        De_PrintSetup_Left.Location = New System.Drawing.Point(600, 94)
        De_PrintSetup_Left.Margin = New System.Windows.Forms.Padding(4)
        De_PrintSetup_Left.Name = "De_PrintSetup_Left"
        De_PrintSetup_Left.Size = New System.Drawing.Size(39, 20)
        De_PrintSetup_Left.TabIndex = 352
        De_PrintSetup_Left.Text = "0"
        '
        'Help_Print_Button5
        '
        Help_Print_Button5.Location = New System.Drawing.Point(5, 33)
        Help_Print_Button5.Margin = New System.Windows.Forms.Padding(4)
        Help_Print_Button5.Name = "Help_Print_Button5"
        Help_Print_Button5.Size = New System.Drawing.Size(28, 38)
        Help_Print_Button5.TabIndex = 351
        Help_Print_Button5.Text = "H"
        Help_Print_Button5.UseVisualStyleBackColor = True
        '
        'Insert_Button5
        '
        Insert_Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Insert_Button5.Location = New System.Drawing.Point(295, 12)
        Insert_Button5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Insert_Button5.Name = "Insert_Button5"
        Insert_Button5.Size = New System.Drawing.Size(57, 28)
        Insert_Button5.TabIndex = 350
        Insert_Button5.Tag = "New"
        Insert_Button5.Text = "Insert"
        Insert_Button5.UseVisualStyleBackColor = True
        Insert_Button5.Visible = False
        '
        'Refresh_Button
        '
        Refresh_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Refresh_Button.Location = New System.Drawing.Point(224, 12)
        Refresh_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Refresh_Button.Name = "Refresh_Button"
        Refresh_Button.Size = New System.Drawing.Size(69, 28)
        Refresh_Button.TabIndex = 349
        Refresh_Button.Tag = "New"
        Refresh_Button.Text = "Preview"
        Refresh_Button.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label46.ForeColor = System.Drawing.Color.Black
        Label46.Location = New System.Drawing.Point(397, 48)
        Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(74, 15)
        Label46.TabIndex = 348
        Label46.Text = "Format Print"
        '
        'De_PrintFormat
        '
        De_PrintFormat.FormattingEnabled = True
        De_PrintFormat.Items.AddRange(New Object() {"Invoice"})
        De_PrintFormat.Location = New System.Drawing.Point(505, 46)
        De_PrintFormat.Margin = New System.Windows.Forms.Padding(4)
        De_PrintFormat.Name = "De_PrintFormat"
        De_PrintFormat.Size = New System.Drawing.Size(260, 21)
        De_PrintFormat.TabIndex = 347
        '
        'PrintSetup_SaveStart
        '
        PrintSetup_SaveStart.AutoSize = True
        PrintSetup_SaveStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PrintSetup_SaveStart.ForeColor = System.Drawing.Color.Black
        PrintSetup_SaveStart.Location = New System.Drawing.Point(53, 47)
        PrintSetup_SaveStart.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        PrintSetup_SaveStart.Name = "PrintSetup_SaveStart"
        PrintSetup_SaveStart.Size = New System.Drawing.Size(19, 15)
        PrintSetup_SaveStart.TabIndex = 344
        PrintSetup_SaveStart.Text = "ID"
        '
        'Copy_PrintFormatLocal_Button
        '
        Copy_PrintFormatLocal_Button.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Copy_PrintFormatLocal_Button.Location = New System.Drawing.Point(1036, 46)
        Copy_PrintFormatLocal_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Copy_PrintFormatLocal_Button.Name = "Copy_PrintFormatLocal_Button"
        Copy_PrintFormatLocal_Button.Size = New System.Drawing.Size(89, 28)
        Copy_PrintFormatLocal_Button.TabIndex = 343
        Copy_PrintFormatLocal_Button.Tag = "New"
        Copy_PrintFormatLocal_Button.Text = "Copy Format"
        Copy_PrintFormatLocal_Button.UseVisualStyleBackColor = True
        Copy_PrintFormatLocal_Button.Visible = False
        '
        'De_OnlineSetup_ComboBox1
        '
        De_OnlineSetup_ComboBox1.FormattingEnabled = True
        De_OnlineSetup_ComboBox1.Items.AddRange(New Object() {"Invoice"})
        De_OnlineSetup_ComboBox1.Location = New System.Drawing.Point(785, 47)
        De_OnlineSetup_ComboBox1.Margin = New System.Windows.Forms.Padding(4)
        De_OnlineSetup_ComboBox1.Name = "De_OnlineSetup_ComboBox1"
        De_OnlineSetup_ComboBox1.Size = New System.Drawing.Size(241, 21)
        De_OnlineSetup_ComboBox1.TabIndex = 342
        '
        'DownloadButton5
        '
        DownloadButton5.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DownloadButton5.Location = New System.Drawing.Point(1131, 46)
        DownloadButton5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        DownloadButton5.Name = "DownloadButton5"
        DownloadButton5.Size = New System.Drawing.Size(99, 28)
        DownloadButton5.TabIndex = 341
        DownloadButton5.Tag = "New"
        DownloadButton5.Text = "DownLoad Format"
        DownloadButton5.UseVisualStyleBackColor = True
        DownloadButton5.Visible = False
        '
        'SaveOnlineButton5
        '
        SaveOnlineButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SaveOnlineButton5.Location = New System.Drawing.Point(1696, 60)
        SaveOnlineButton5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        SaveOnlineButton5.Name = "SaveOnlineButton5"
        SaveOnlineButton5.Size = New System.Drawing.Size(84, 28)
        SaveOnlineButton5.TabIndex = 340
        SaveOnlineButton5.Tag = "New"
        SaveOnlineButton5.Text = "Save"
        SaveOnlineButton5.UseVisualStyleBackColor = True
        SaveOnlineButton5.Visible = False
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label45.ForeColor = System.Drawing.Color.Black
        Label45.Location = New System.Drawing.Point(233, 48)
        Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(68, 15)
        Label45.TabIndex = 339
        Label45.Text = "To Address"
        '
        'De_Pr_StartRow
        '
        De_Pr_StartRow.Location = New System.Drawing.Point(327, 47)
        De_Pr_StartRow.Margin = New System.Windows.Forms.Padding(4)
        De_Pr_StartRow.Name = "De_Pr_StartRow"
        De_Pr_StartRow.Size = New System.Drawing.Size(61, 20)
        De_Pr_StartRow.TabIndex = 338
        De_Pr_StartRow.Text = "15"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.ForeColor = System.Drawing.Color.Black
        Label29.Location = New System.Drawing.Point(933, 16)
        Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(36, 15)
        Label29.TabIndex = 337
        Label29.Text = "I.Gap"
        '
        'De_ItemPrint_IGap
        '
        De_ItemPrint_IGap.Location = New System.Drawing.Point(985, 16)
        De_ItemPrint_IGap.Margin = New System.Windows.Forms.Padding(4)
        De_ItemPrint_IGap.Name = "De_ItemPrint_IGap"
        De_ItemPrint_IGap.Size = New System.Drawing.Size(39, 20)
        De_ItemPrint_IGap.TabIndex = 336
        De_ItemPrint_IGap.Text = "15"
        '
        'ColorListView_CheckBox
        '
        ColorListView_CheckBox.AutoSize = True
        ColorListView_CheckBox.Location = New System.Drawing.Point(7, 73)
        ColorListView_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        ColorListView_CheckBox.Name = "ColorListView_CheckBox"
        ColorListView_CheckBox.Size = New System.Drawing.Size(95, 17)
        ColorListView_CheckBox.TabIndex = 335
        ColorListView_CheckBox.Text = "Color List View"
        ColorListView_CheckBox.UseVisualStyleBackColor = True
        '
        'ListVisible_LB
        '
        ListVisible_LB.AutoSize = True
        ListVisible_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ListVisible_LB.ForeColor = System.Drawing.Color.Black
        ListVisible_LB.Location = New System.Drawing.Point(1597, 235)
        ListVisible_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ListVisible_LB.Name = "ListVisible_LB"
        ListVisible_LB.Size = New System.Drawing.Size(84, 15)
        ListVisible_LB.TabIndex = 334
        ListVisible_LB.Text = "ListVisible_LB"
        '
        'Color_ListBox1
        '
        Color_ListBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Color_ListBox1.FormattingEnabled = True
        Color_ListBox1.ItemHeight = 15
    End Sub

End Class
