Partial Class Job_First_Form
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(18, 15)
        Me.Label229.TabIndex = 471
        Me.Label229.Text = "or"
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
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.ForeColor = System.Drawing.Color.Black
        Me.Label228.Location = New System.Drawing.Point(104, 76)
        Me.Label228.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(39, 15)
        Me.Label228.TabIndex = 469
        Me.Label228.Text = "AADR"
        '
        'TCS_PAN_Link
        '
        Me.TCS_PAN_Link.Location = New System.Drawing.Point(40, 75)
        Me.TCS_PAN_Link.Margin = New System.Windows.Forms.Padding(4)
        Me.TCS_PAN_Link.Name = "TCS_PAN_Link"
        Me.TCS_PAN_Link.ReadOnly = True
        Me.TCS_PAN_Link.Size = New System.Drawing.Size(64, 22)
        Me.TCS_PAN_Link.TabIndex = 468
        Me.TCS_PAN_Link.Text = "Tax4_No"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.ForeColor = System.Drawing.Color.Black
        Me.Label227.Location = New System.Drawing.Point(1, 78)
        Me.Label227.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(31, 15)
        Me.Label227.TabIndex = 467
        Me.Label227.Text = "PAN"
        '
        'TCS_Percent_TB
        '
        Me.TCS_Percent_TB.Location = New System.Drawing.Point(96, 17)
        Me.TCS_Percent_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.TCS_Percent_TB.Name = "TCS_Percent_TB"
        Me.TCS_Percent_TB.Size = New System.Drawing.Size(48, 22)
        Me.TCS_Percent_TB.TabIndex = 466
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.ForeColor = System.Drawing.Color.Black
        Me.Label226.Location = New System.Drawing.Point(69, 20)
        Me.Label226.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(18, 15)
        Me.Label226.TabIndex = 465
        Me.Label226.Text = "%"
        '
        'TCS_AC_Head
        '
        Me.TCS_AC_Head.Location = New System.Drawing.Point(87, 46)
        Me.TCS_AC_Head.Margin = New System.Windows.Forms.Padding(4)
        Me.TCS_AC_Head.Name = "TCS_AC_Head"
        Me.TCS_AC_Head.Size = New System.Drawing.Size(76, 22)
        Me.TCS_AC_Head.TabIndex = 464
        Me.TCS_AC_Head.Text = "11750"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.ForeColor = System.Drawing.Color.Black
        Me.Label225.Location = New System.Drawing.Point(8, 48)
        Me.Label225.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(56, 15)
        Me.Label225.TabIndex = 463
        Me.Label225.Text = "A/c Head"
        '
        'TCS_CheckBox
        '
        Me.TCS_CheckBox.AutoSize = True
        Me.TCS_CheckBox.Location = New System.Drawing.Point(12, 21)
        Me.TCS_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.TCS_CheckBox.Name = "TCS_CheckBox"
        Me.TCS_CheckBox.Size = New System.Drawing.Size(48, 20)
        Me.TCS_CheckBox.TabIndex = 426
        Me.TCS_CheckBox.Text = "TCS"
        Me.TCS_CheckBox.UseVisualStyleBackColor = True
        '
        'WgtPerKg_ComboBox
        '
        Me.WgtPerKg_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WgtPerKg_ComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WgtPerKg_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WgtPerKg_ComboBox.FormattingEnabled = True
        Me.WgtPerKg_ComboBox.Items.AddRange(New Object() {"MSP", "MRP", "SPrice01", "SPrice02", "SPrice03", "Nothing"})
        Me.WgtPerKg_ComboBox.Location = New System.Drawing.Point(208, 65)
        Me.WgtPerKg_ComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.WgtPerKg_ComboBox.Name = "WgtPerKg_ComboBox"
        Me.WgtPerKg_ComboBox.Size = New System.Drawing.Size(109, 20)
        Me.WgtPerKg_ComboBox.TabIndex = 437
        '
        'De_WgtQtyField1_Help_CheckBox
        '
        Me.De_WgtQtyField1_Help_CheckBox.AutoSize = True
        Me.De_WgtQtyField1_Help_CheckBox.Location = New System.Drawing.Point(13, 66)
        Me.De_WgtQtyField1_Help_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_WgtQtyField1_Help_CheckBox.Name = "De_WgtQtyField1_Help_CheckBox"
        Me.De_WgtQtyField1_Help_CheckBox.Size = New System.Drawing.Size(251, 20)
        Me.De_WgtQtyField1_Help_CheckBox.TabIndex = 436
        Me.De_WgtQtyField1_Help_CheckBox.Text = "Qty=Wgt[ kg] (Int_Extra_1) /                          [kg]"
        Me.De_WgtQtyField1_Help_CheckBox.UseVisualStyleBackColor = True
        '
        'De_ShowPriceSelection_CheckBox
        '
        Me.De_ShowPriceSelection_CheckBox.AutoSize = True
        Me.De_ShowPriceSelection_CheckBox.Location = New System.Drawing.Point(355, 18)
        Me.De_ShowPriceSelection_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_ShowPriceSelection_CheckBox.Name = "De_ShowPriceSelection_CheckBox"
        Me.De_ShowPriceSelection_CheckBox.Size = New System.Drawing.Size(125, 20)
        Me.De_ShowPriceSelection_CheckBox.TabIndex = 435
        Me.De_ShowPriceSelection_CheckBox.Text = "Show Price Selection"
        Me.De_ShowPriceSelection_CheckBox.UseVisualStyleBackColor = True
        '
        'De_Free_Item_CheckBox
        '
        Me.De_Free_Item_CheckBox.AutoSize = True
        Me.De_Free_Item_CheckBox.Checked = True
        Me.De_Free_Item_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.De_Free_Item_CheckBox.Location = New System.Drawing.Point(213, 94)
        Me.De_Free_Item_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Free_Item_CheckBox.Name = "De_Free_Item_CheckBox"
        Me.De_Free_Item_CheckBox.Size = New System.Drawing.Size(133, 20)
        Me.De_Free_Item_CheckBox.TabIndex = 434
        Me.De_Free_Item_CheckBox.Text = "Free Qty (Int_Extra_2)"
        Me.De_Free_Item_CheckBox.UseVisualStyleBackColor = True
        '
        'De_Composite_Invoice_CB
        '
        Me.De_Composite_Invoice_CB.AutoSize = True
        Me.De_Composite_Invoice_CB.Location = New System.Drawing.Point(348, 44)
        Me.De_Composite_Invoice_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Composite_Invoice_CB.Name = "De_Composite_Invoice_CB"
        Me.De_Composite_Invoice_CB.Size = New System.Drawing.Size(112, 20)
        Me.De_Composite_Invoice_CB.TabIndex = 433
        Me.De_Composite_Invoice_CB.Text = "Composite Invoice"
        Me.De_Composite_Invoice_CB.UseVisualStyleBackColor = True
        '
        'De_Rev_Ext_Tax_TextBox
        '
        Me.De_Rev_Ext_Tax_TextBox.Location = New System.Drawing.Point(211, 117)
        Me.De_Rev_Ext_Tax_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Rev_Ext_Tax_TextBox.Name = "De_Rev_Ext_Tax_TextBox"
        Me.De_Rev_Ext_Tax_TextBox.Size = New System.Drawing.Size(52, 22)
        Me.De_Rev_Ext_Tax_TextBox.TabIndex = 314
        '
        'De_PriceDefault_LB
        '
        Me.De_PriceDefault_LB.AutoSize = True
        Me.De_PriceDefault_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_PriceDefault_LB.ForeColor = System.Drawing.Color.Black
        Me.De_PriceDefault_LB.Location = New System.Drawing.Point(7, 18)
        Me.De_PriceDefault_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.De_PriceDefault_LB.Name = "De_PriceDefault_LB"
        Me.De_PriceDefault_LB.Size = New System.Drawing.Size(117, 15)
        Me.De_PriceDefault_LB.TabIndex = 311
        Me.De_PriceDefault_LB.Text = "Default Price Select "
        '
        'De_PriceDefault_ComboBox
        '
        Me.De_PriceDefault_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.De_PriceDefault_ComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.De_PriceDefault_ComboBox.FormattingEnabled = True
        Me.De_PriceDefault_ComboBox.Items.AddRange(New Object() {"MSP", "MRP", "SPrice01", "SPrice02", "SPrice03", "Nothing"})
        Me.De_PriceDefault_ComboBox.Location = New System.Drawing.Point(161, 15)
        Me.De_PriceDefault_ComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_PriceDefault_ComboBox.Name = "De_PriceDefault_ComboBox"
        Me.De_PriceDefault_ComboBox.Size = New System.Drawing.Size(109, 24)
        Me.De_PriceDefault_ComboBox.TabIndex = 310
        '
        'De_PriceIncludedTax_CB
        '
        Me.De_PriceIncludedTax_CB.AutoSize = True
        Me.De_PriceIncludedTax_CB.Location = New System.Drawing.Point(15, 44)
        Me.De_PriceIncludedTax_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_PriceIncludedTax_CB.Name = "De_PriceIncludedTax_CB"
        Me.De_PriceIncludedTax_CB.Size = New System.Drawing.Size(152, 20)
        Me.De_PriceIncludedTax_CB.TabIndex = 312
        Me.De_PriceIncludedTax_CB.Text = "Selected Price Include Tax"
        Me.De_PriceIncludedTax_CB.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(8, 118)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(208, 15)
        Me.Label24.TabIndex = 313
        Me.Label24.Text = "Gross = Price  x  Tax1  % +               %"
        '
        'De_RateHelp_CheckBox1
        '
        Me.De_RateHelp_CheckBox1.AutoSize = True
        Me.De_RateHelp_CheckBox1.Location = New System.Drawing.Point(39, 85)
        Me.De_RateHelp_CheckBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.De_RateHelp_CheckBox1.Name = "De_RateHelp_CheckBox1"
        Me.De_RateHelp_CheckBox1.Size = New System.Drawing.Size(141, 20)
        Me.De_RateHelp_CheckBox1.TabIndex = 432
        Me.De_RateHelp_CheckBox1.Text = "Help_Rate (Int_Extra_1)"
        Me.De_RateHelp_CheckBox1.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(17, 148)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(77, 15)
        Me.Label32.TabIndex = 315
        Me.Label32.Text = "Default Units"
        '
        'De_TariffASHSN_CheckBox1
        '
        Me.De_TariffASHSN_CheckBox1.AutoSize = True
        Me.De_TariffASHSN_CheckBox1.Checked = True
        Me.De_TariffASHSN_CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.De_TariffASHSN_CheckBox1.Location = New System.Drawing.Point(225, 44)
        Me.De_TariffASHSN_CheckBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.De_TariffASHSN_CheckBox1.Name = "De_TariffASHSN_CheckBox1"
        Me.De_TariffASHSN_CheckBox1.Size = New System.Drawing.Size(92, 20)
        Me.De_TariffASHSN_CheckBox1.TabIndex = 431
        Me.De_TariffASHSN_CheckBox1.Text = "Tariff AS HSN"
        Me.De_TariffASHSN_CheckBox1.UseVisualStyleBackColor = True
        '
        'UQC_ComboBox
        '
        Me.UQC_ComboBox.FormattingEnabled = True
        Me.UQC_ComboBox.Items.AddRange(New Object() {"BAG-BAG", "BGS-BAGS", "BKL-BUCKLES", "BOU-BOU", "BOX-BOX", "BTL-BOTTLES", "BUN-BUNCHES", "CBM-CUBIC METER", "CCM-CUBIC CENTIMETER", "CIN-CUBIC INCHES", "CMS-CENTIMETER", "CQM-CUBIC METERS", "CTN-CARTON", "DOZ-DOZEN", "DRM-DRUM", "FTS-FEET", "GGR-GREAT GROSS", "GMS-GRAMS", "GRS-GROSS", "GYD-GROSS YARDS", "HKS-HANKS", "INC-INCHES", "KGS-Kilograms", "KLR-KILOLITER", "KME-KILOMETERS", "LBS-POUNDS", "LOT-LOTS", "LTR-LITERS", "MGS-MILLI GRAMS", "MTR-METER", "MTS-METRIC TON", "NOS-Numbers", "ODD-ODDS", "PAC-PACKS", "PCS-Pieces", "PRS-PAIRS", "QTL-QUINTAL", "ROL-ROLLS", "SDM-DECAMETER SQUARE", "SET-SETS", "SHT-SHEETS", "SQF-SQUARE FEET", "SQI-SQUARE INCHES", "SQM-SQUARE METER", "SQY-SQUARE YARDS", "TBS-TABLETS", "THD-THOUSANDS", "TOL-TOLA", "TON-GREAT BRITAIN TON", "TUB-TUBES", "UGS-US GALLONS", "UNT-UNITS", "VLS-Vials", "YDS-YARDS", "YDS-YARDS", "OTH-OTHERS"})
        Me.UQC_ComboBox.Location = New System.Drawing.Point(220, 146)
        Me.UQC_ComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.UQC_ComboBox.Name = "UQC_ComboBox"
        Me.UQC_ComboBox.Size = New System.Drawing.Size(145, 24)
        Me.UQC_ComboBox.TabIndex = 429
        Me.UQC_ComboBox.Text = "NOS-Numbers"
        '
        'GST_CheckBox
        '
        Me.GST_CheckBox.AutoSize = True
        Me.GST_CheckBox.Checked = True
        Me.GST_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.GST_CheckBox.Location = New System.Drawing.Point(293, 20)
        Me.GST_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.GST_CheckBox.Name = "GST_CheckBox"
        Me.GST_CheckBox.Size = New System.Drawing.Size(48, 20)
        Me.GST_CheckBox.TabIndex = 425
        Me.GST_CheckBox.Text = "GST"
        Me.GST_CheckBox.UseVisualStyleBackColor = True
        '
        'HSNBaseInvoice_CheckBox
        '
        Me.HSNBaseInvoice_CheckBox.AutoSize = True
        Me.HSNBaseInvoice_CheckBox.Location = New System.Drawing.Point(15, 178)
        Me.HSNBaseInvoice_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.HSNBaseInvoice_CheckBox.Name = "HSNBaseInvoice_CheckBox"
        Me.HSNBaseInvoice_CheckBox.Size = New System.Drawing.Size(113, 20)
        Me.HSNBaseInvoice_CheckBox.TabIndex = 461
        Me.HSNBaseInvoice_CheckBox.Text = "HSN Base Invoice"
        Me.HSNBaseInvoice_CheckBox.UseVisualStyleBackColor = True
        '
        'AutosetPanel1
        '
        Me.AutosetPanel1.BackColor = System.Drawing.Color.LightPink
        Me.AutosetPanel1.Controls.Add(Me.De_Auto_NextNo_Save_CB)
        Me.AutosetPanel1.Controls.Add(Me.De_Auto_NextNo_CheckBox)
        Me.AutosetPanel1.Controls.Add(Me.De_Auto_Unit_CheckBox)
        Me.AutosetPanel1.Controls.Add(Me.De_Auto_Tax_CheckBox)
        Me.AutosetPanel1.Controls.Add(Me.De_Auto_Discount_CheckBox)
        Me.AutosetPanel1.Controls.Add(Me.De_Auto_SLNo_CheckBox)
        Me.AutosetPanel1.Location = New System.Drawing.Point(380, 340)
        Me.AutosetPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.AutosetPanel1.Name = "AutosetPanel1"
        Me.AutosetPanel1.Size = New System.Drawing.Size(273, 123)
        Me.AutosetPanel1.TabIndex = 501
        '
        'De_Auto_NextNo_Save_CB
        '
        Me.De_Auto_NextNo_Save_CB.AutoSize = True
        Me.De_Auto_NextNo_Save_CB.Location = New System.Drawing.Point(16, 101)
        Me.De_Auto_NextNo_Save_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Auto_NextNo_Save_CB.Name = "De_Auto_NextNo_Save_CB"
        Me.De_Auto_NextNo_Save_CB.Size = New System.Drawing.Size(155, 20)
        Me.De_Auto_NextNo_Save_CB.TabIndex = 318
        Me.De_Auto_NextNo_Save_CB.Text = "Auto Next No Save Vendor"
        Me.De_Auto_NextNo_Save_CB.UseVisualStyleBackColor = True
        '
        'De_Auto_NextNo_CheckBox
        '
        Me.De_Auto_NextNo_CheckBox.AutoSize = True
        Me.De_Auto_NextNo_CheckBox.Location = New System.Drawing.Point(16, 76)
        Me.De_Auto_NextNo_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Auto_NextNo_CheckBox.Name = "De_Auto_NextNo_CheckBox"
        Me.De_Auto_NextNo_CheckBox.Size = New System.Drawing.Size(137, 20)
        Me.De_Auto_NextNo_CheckBox.TabIndex = 316
        Me.De_Auto_NextNo_CheckBox.Text = "Auto Next No After Print"
        Me.De_Auto_NextNo_CheckBox.UseVisualStyleBackColor = True
        '
        'De_Auto_Unit_CheckBox
        '
        Me.De_Auto_Unit_CheckBox.AutoSize = True
        Me.De_Auto_Unit_CheckBox.Checked = True
        Me.De_Auto_Unit_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.De_Auto_Unit_CheckBox.Location = New System.Drawing.Point(15, 9)
        Me.De_Auto_Unit_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Auto_Unit_CheckBox.Name = "De_Auto_Unit_CheckBox"
        Me.De_Auto_Unit_CheckBox.Size = New System.Drawing.Size(68, 20)
        Me.De_Auto_Unit_CheckBox.TabIndex = 315
        Me.De_Auto_Unit_CheckBox.Text = "Auto Unit"
        Me.De_Auto_Unit_CheckBox.UseVisualStyleBackColor = True
        '
        'De_Auto_Tax_CheckBox
        '
        Me.De_Auto_Tax_CheckBox.AutoSize = True
        Me.De_Auto_Tax_CheckBox.Checked = True
        Me.De_Auto_Tax_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.De_Auto_Tax_CheckBox.Location = New System.Drawing.Point(15, 53)
        Me.De_Auto_Tax_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Auto_Tax_CheckBox.Name = "De_Auto_Tax_CheckBox"
        Me.De_Auto_Tax_CheckBox.Size = New System.Drawing.Size(121, 20)
        Me.De_Auto_Tax_CheckBox.TabIndex = 314
        Me.De_Auto_Tax_CheckBox.Text = "Auto Tax [Multi Tax]"
        Me.De_Auto_Tax_CheckBox.UseVisualStyleBackColor = True
        '
        'De_Auto_Discount_CheckBox
        '
        Me.De_Auto_Discount_CheckBox.AutoSize = True
        Me.De_Auto_Discount_CheckBox.Checked = True
        Me.De_Auto_Discount_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.De_Auto_Discount_CheckBox.Location = New System.Drawing.Point(15, 31)
        Me.De_Auto_Discount_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Auto_Discount_CheckBox.Name = "De_Auto_Discount_CheckBox"
        Me.De_Auto_Discount_CheckBox.Size = New System.Drawing.Size(90, 20)
        Me.De_Auto_Discount_CheckBox.TabIndex = 313
        Me.De_Auto_Discount_CheckBox.Text = "Auto Discount"
        Me.De_Auto_Discount_CheckBox.UseVisualStyleBackColor = True
        '
        'De_Auto_SLNo_CheckBox
        '
        Me.De_Auto_SLNo_CheckBox.AutoSize = True
        Me.De_Auto_SLNo_CheckBox.Location = New System.Drawing.Point(109, 9)
        Me.De_Auto_SLNo_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Auto_SLNo_CheckBox.Name = "De_Auto_SLNo_CheckBox"
        Me.De_Auto_SLNo_CheckBox.Size = New System.Drawing.Size(80, 20)
        Me.De_Auto_SLNo_CheckBox.TabIndex = 317
        Me.De_Auto_SLNo_CheckBox.Text = "Auto SL No"
        Me.De_Auto_SLNo_CheckBox.UseVisualStyleBackColor = True
        '
        'Delete_All_Trans_CheckBox
        '
        Me.Delete_All_Trans_CheckBox.AutoSize = True
        Me.Delete_All_Trans_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delete_All_Trans_CheckBox.Location = New System.Drawing.Point(432, 294)
        Me.Delete_All_Trans_CheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Delete_All_Trans_CheckBox.Name = "Delete_All_Trans_CheckBox"
        Me.Delete_All_Trans_CheckBox.Size = New System.Drawing.Size(95, 17)
        Me.Delete_All_Trans_CheckBox.TabIndex = 502
        Me.Delete_All_Trans_CheckBox.Text = "Delete Record"
        Me.Delete_All_Trans_CheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Tan
        Me.GroupBox6.Controls.Add(Me.FontNameComboBox)
        Me.GroupBox6.Controls.Add(Me.Label117)
        Me.GroupBox6.Controls.Add(Me.FontSizeComboBox)
        Me.GroupBox6.Controls.Add(Me.De_FontSizeName_LB)
        Me.GroupBox6.Controls.Add(Me.RowHeightTextBox)
        Me.GroupBox6.Controls.Add(Me.SetRowHeightButton)
        Me.GroupBox6.Location = New System.Drawing.Point(1388, 14)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Size = New System.Drawing.Size(299, 117)
        Me.GroupBox6.TabIndex = 500
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Product Entry Setting"
        '
        'FontNameComboBox
        '
        Me.FontNameComboBox.BackColor = System.Drawing.Color.LightCyan
        Me.FontNameComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FontNameComboBox.FormattingEnabled = True
        Me.FontNameComboBox.Items.AddRange(New Object() {"Arial", "Arial Black", "Comic Sans MS", "Consolas", "Courier New", "Georgia", "Helvetica", "Impact", "Microsoft Sans Serif", "Tahoma", "Times New Roman", "Verdana"})
        Me.FontNameComboBox.Location = New System.Drawing.Point(75, 54)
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
        Me.Label117.Location = New System.Drawing.Point(5, 60)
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
        Me.FontSizeComboBox.Location = New System.Drawing.Point(75, 25)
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
        Me.De_FontSizeName_LB.Location = New System.Drawing.Point(4, 30)
        Me.De_FontSizeName_LB.Name = "De_FontSizeName_LB"
        Me.De_FontSizeName_LB.Size = New System.Drawing.Size(51, 13)
        Me.De_FontSizeName_LB.TabIndex = 321
        Me.De_FontSizeName_LB.Text = "Font Size"
        '
        'RowHeightTextBox
        '
        Me.RowHeightTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RowHeightTextBox.Location = New System.Drawing.Point(153, 86)
        Me.RowHeightTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RowHeightTextBox.Name = "RowHeightTextBox"
        Me.RowHeightTextBox.Size = New System.Drawing.Size(68, 20)
        Me.RowHeightTextBox.TabIndex = 413
        Me.RowHeightTextBox.Text = "24"
        '
        'SetRowHeightButton
        '
        Me.SetRowHeightButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetRowHeightButton.Location = New System.Drawing.Point(8, 86)
        Me.SetRowHeightButton.Margin = New System.Windows.Forms.Padding(4)
        Me.SetRowHeightButton.Name = "SetRowHeightButton"
        Me.SetRowHeightButton.Size = New System.Drawing.Size(129, 25)
        Me.SetRowHeightButton.TabIndex = 414
        Me.SetRowHeightButton.Text = "Set Row Height"
        Me.SetRowHeightButton.UseVisualStyleBackColor = True
        '
        'Select_GroupBox1
        '
        Me.Select_GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Select_GroupBox1.Controls.Add(Me.De_RD_Customer)
        Me.Select_GroupBox1.Controls.Add(Me.De_RD_Vendor)
        Me.Select_GroupBox1.Controls.Add(Me.De_RD_SelectNothing)
        Me.Select_GroupBox1.Controls.Add(Me.De_RD_Department)
        Me.Select_GroupBox1.Location = New System.Drawing.Point(1248, 14)
        Me.Select_GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.Select_GroupBox1.Name = "Select_GroupBox1"
        Me.Select_GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.Select_GroupBox1.Size = New System.Drawing.Size(129, 175)
        Me.Select_GroupBox1.TabIndex = 499
        Me.Select_GroupBox1.TabStop = False
        Me.Select_GroupBox1.Text = "Default Select"
        '
        'De_RD_Customer
        '
        Me.De_RD_Customer.AutoSize = True
        Me.De_RD_Customer.Checked = True
        Me.De_RD_Customer.Location = New System.Drawing.Point(8, 26)
        Me.De_RD_Customer.Margin = New System.Windows.Forms.Padding(4)
        Me.De_RD_Customer.Name = "De_RD_Customer"
        Me.De_RD_Customer.Size = New System.Drawing.Size(70, 20)
        Me.De_RD_Customer.TabIndex = 0
        Me.De_RD_Customer.TabStop = True
        Me.De_RD_Customer.Text = "Customer"
        Me.De_RD_Customer.UseVisualStyleBackColor = True
        '
        'De_RD_Vendor
        '
        Me.De_RD_Vendor.AutoSize = True
        Me.De_RD_Vendor.Location = New System.Drawing.Point(8, 58)
        Me.De_RD_Vendor.Margin = New System.Windows.Forms.Padding(4)
        Me.De_RD_Vendor.Name = "De_RD_Vendor"
        Me.De_RD_Vendor.Size = New System.Drawing.Size(60, 20)
        Me.De_RD_Vendor.TabIndex = 1
        Me.De_RD_Vendor.Text = "Vendor"
        Me.De_RD_Vendor.UseVisualStyleBackColor = True
        '
        'De_RD_SelectNothing
        '
        Me.De_RD_SelectNothing.AutoSize = True
        Me.De_RD_SelectNothing.Location = New System.Drawing.Point(8, 132)
        Me.De_RD_SelectNothing.Margin = New System.Windows.Forms.Padding(4)
        Me.De_RD_SelectNothing.Name = "De_RD_SelectNothing"
        Me.De_RD_SelectNothing.Size = New System.Drawing.Size(89, 20)
        Me.De_RD_SelectNothing.TabIndex = 248
        Me.De_RD_SelectNothing.Text = "SelectNothing"
        Me.De_RD_SelectNothing.UseVisualStyleBackColor = True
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
        'Contiue_TranNo_CB
        '
        Me.Contiue_TranNo_CB.AutoSize = True
        Me.Contiue_TranNo_CB.Location = New System.Drawing.Point(671, 96)
        Me.Contiue_TranNo_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.Contiue_TranNo_CB.Name = "Contiue_TranNo_CB"
        Me.Contiue_TranNo_CB.Size = New System.Drawing.Size(105, 20)
        Me.Contiue_TranNo_CB.TabIndex = 498
        Me.Contiue_TranNo_CB.Text = "Contiue_TranNo"
        Me.Contiue_TranNo_CB.UseVisualStyleBackColor = True
        '
        'HEADITEM_CheckBox
        '
        Me.HEADITEM_CheckBox.AutoSize = True
        Me.HEADITEM_CheckBox.Location = New System.Drawing.Point(432, 270)
        Me.HEADITEM_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.HEADITEM_CheckBox.Name = "HEADITEM_CheckBox"
        Me.HEADITEM_CheckBox.Size = New System.Drawing.Size(137, 20)
        Me.HEADITEM_CheckBox.TabIndex = 455
        Me.HEADITEM_CheckBox.Text = "HEADITEM_CheckBox"
        Me.HEADITEM_CheckBox.UseVisualStyleBackColor = True
        '
        'Save_Button_OtherMainSetting
        '
        Me.Save_Button_OtherMainSetting.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_Button_OtherMainSetting.Location = New System.Drawing.Point(7, 7)
        Me.Save_Button_OtherMainSetting.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Save_Button_OtherMainSetting.Name = "Save_Button_OtherMainSetting"
        Me.Save_Button_OtherMainSetting.Size = New System.Drawing.Size(84, 36)
        Me.Save_Button_OtherMainSetting.TabIndex = 451
        Me.Save_Button_OtherMainSetting.Tag = "New"
        Me.Save_Button_OtherMainSetting.Text = "Save"
        Me.Save_Button_OtherMainSetting.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 64)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(63, 16)
        Me.Label19.TabIndex = 453
        Me.Label19.Text = "Type Name"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(540, 11)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(80, 15)
        Me.Label65.TabIndex = 457
        Me.Label65.Text = "Select Printer"
        '
        'cboPrinter
        '
        Me.cboPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrinter.FormattingEnabled = True
        Me.cboPrinter.Location = New System.Drawing.Point(655, 10)
        Me.cboPrinter.Margin = New System.Windows.Forms.Padding(4)
        Me.cboPrinter.Name = "cboPrinter"
        Me.cboPrinter.Size = New System.Drawing.Size(484, 24)
        Me.cboPrinter.TabIndex = 456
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
        Me.De_PrintDocumentGroupBox1.Location = New System.Drawing.Point(927, 65)
        Me.De_PrintDocumentGroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.De_PrintDocumentGroupBox1.Name = "De_PrintDocumentGroupBox1"
        Me.De_PrintDocumentGroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.De_PrintDocumentGroupBox1.Size = New System.Drawing.Size(289, 164)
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
        Me.De_Prn_BW_EXT_CB.Location = New System.Drawing.Point(248, 137)
        Me.De_Prn_BW_EXT_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_BW_EXT_CB.Name = "De_Prn_BW_EXT_CB"
        Me.De_Prn_BW_EXT_CB.Size = New System.Drawing.Size(15, 14)
        Me.De_Prn_BW_EXT_CB.TabIndex = 331
        Me.De_Prn_BW_EXT_CB.UseVisualStyleBackColor = True
        '
        'De_Prn_BW_DUPE_CB
        '
        Me.De_Prn_BW_DUPE_CB.AutoSize = True
        Me.De_Prn_BW_DUPE_CB.Location = New System.Drawing.Point(248, 108)
        Me.De_Prn_BW_DUPE_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_BW_DUPE_CB.Name = "De_Prn_BW_DUPE_CB"
        Me.De_Prn_BW_DUPE_CB.Size = New System.Drawing.Size(15, 14)
        Me.De_Prn_BW_DUPE_CB.TabIndex = 330
        Me.De_Prn_BW_DUPE_CB.UseVisualStyleBackColor = True
        '
        'De_Prn_BW_TRI_CB
        '
        Me.De_Prn_BW_TRI_CB.AutoSize = True
        Me.De_Prn_BW_TRI_CB.Location = New System.Drawing.Point(248, 80)
        Me.De_Prn_BW_TRI_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_BW_TRI_CB.Name = "De_Prn_BW_TRI_CB"
        Me.De_Prn_BW_TRI_CB.Size = New System.Drawing.Size(15, 14)
        Me.De_Prn_BW_TRI_CB.TabIndex = 329
        Me.De_Prn_BW_TRI_CB.UseVisualStyleBackColor = True
        '
        'De_Prn_BW_DUP_CB
        '
        Me.De_Prn_BW_DUP_CB.AutoSize = True
        Me.De_Prn_BW_DUP_CB.Location = New System.Drawing.Point(248, 50)
        Me.De_Prn_BW_DUP_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_BW_DUP_CB.Name = "De_Prn_BW_DUP_CB"
        Me.De_Prn_BW_DUP_CB.Size = New System.Drawing.Size(15, 14)
        Me.De_Prn_BW_DUP_CB.TabIndex = 328
        Me.De_Prn_BW_DUP_CB.UseVisualStyleBackColor = True
        '
        'De_Prn_BW_ORI_CB
        '
        Me.De_Prn_BW_ORI_CB.AutoSize = True
        Me.De_Prn_BW_ORI_CB.Location = New System.Drawing.Point(248, 25)
        Me.De_Prn_BW_ORI_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_BW_ORI_CB.Name = "De_Prn_BW_ORI_CB"
        Me.De_Prn_BW_ORI_CB.Size = New System.Drawing.Size(15, 14)
        Me.De_Prn_BW_ORI_CB.TabIndex = 327
        Me.De_Prn_BW_ORI_CB.UseVisualStyleBackColor = True
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(237, 5)
        Me.Label152.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(30, 13)
        Me.Label152.TabIndex = 326
        Me.Label152.Text = "B/W"
        '
        'De_Prn_Extra_TextBox
        '
        Me.De_Prn_Extra_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Prn_Extra_TextBox.Location = New System.Drawing.Point(33, 134)
        Me.De_Prn_Extra_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_Extra_TextBox.Name = "De_Prn_Extra_TextBox"
        Me.De_Prn_Extra_TextBox.Size = New System.Drawing.Size(188, 20)
        Me.De_Prn_Extra_TextBox.TabIndex = 325
        Me.De_Prn_Extra_TextBox.Text = "Extra Copy"
        '
        'De_Prn_Transporter_TextBox
        '
        Me.De_Prn_Transporter_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Prn_Transporter_TextBox.Location = New System.Drawing.Point(33, 107)
        Me.De_Prn_Transporter_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_Transporter_TextBox.Name = "De_Prn_Transporter_TextBox"
        Me.De_Prn_Transporter_TextBox.Size = New System.Drawing.Size(188, 20)
        Me.De_Prn_Transporter_TextBox.TabIndex = 324
        Me.De_Prn_Transporter_TextBox.Text = "Duplicate Copy"
        '
        'De_Prn_Triplicate_TextBox
        '
        Me.De_Prn_Triplicate_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Prn_Triplicate_TextBox.Location = New System.Drawing.Point(33, 78)
        Me.De_Prn_Triplicate_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_Triplicate_TextBox.Name = "De_Prn_Triplicate_TextBox"
        Me.De_Prn_Triplicate_TextBox.Size = New System.Drawing.Size(188, 20)
        Me.De_Prn_Triplicate_TextBox.TabIndex = 323
        Me.De_Prn_Triplicate_TextBox.Text = "Triplicate for Supplier"
        '
        'De_Prn_Duplicate_TextBox
        '
        Me.De_Prn_Duplicate_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Prn_Duplicate_TextBox.Location = New System.Drawing.Point(33, 49)
        Me.De_Prn_Duplicate_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_Duplicate_TextBox.Name = "De_Prn_Duplicate_TextBox"
        Me.De_Prn_Duplicate_TextBox.Size = New System.Drawing.Size(188, 20)
        Me.De_Prn_Duplicate_TextBox.TabIndex = 322
        Me.De_Prn_Duplicate_TextBox.Text = "Duplicate for Transporter"
        '
        'De_Prn_Original_TextBox
        '
        Me.De_Prn_Original_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Prn_Original_TextBox.Location = New System.Drawing.Point(35, 21)
        Me.De_Prn_Original_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_Original_TextBox.Name = "De_Prn_Original_TextBox"
        Me.De_Prn_Original_TextBox.Size = New System.Drawing.Size(188, 20)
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
        'Type_DGView
        '
        Me.Type_DGView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Type_DGView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AL_Name, Me.AL_Short, Me.AL_AlbumName})
        Me.Type_DGView.Location = New System.Drawing.Point(12, 85)
        Me.Type_DGView.Margin = New System.Windows.Forms.Padding(4)
        Me.Type_DGView.Name = "Type_DGView"
        Me.Type_DGView.Size = New System.Drawing.Size(345, 185)
        Me.Type_DGView.TabIndex = 452
        '
        'AL_Name
        '
        Me.AL_Name.HeaderText = "Name"
        Me.AL_Name.Name = "AL_Name"
        '
        'AL_Short
        '
        Me.AL_Short.HeaderText = "Short"
        Me.AL_Short.Name = "AL_Short"
        '
        'AL_AlbumName
        '
        Me.AL_AlbumName.HeaderText = "AlbumName"
        Me.AL_AlbumName.Name = "AL_AlbumName"
        '
        'De_DefaultPrinter_LB
        '
        Me.De_DefaultPrinter_LB.AutoSize = True
        Me.De_DefaultPrinter_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_DefaultPrinter_LB.ForeColor = System.Drawing.Color.Black
        Me.De_DefaultPrinter_LB.Location = New System.Drawing.Point(541, 39)
        Me.De_DefaultPrinter_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.De_DefaultPrinter_LB.Name = "De_DefaultPrinter_LB"
        Me.De_DefaultPrinter_LB.Size = New System.Drawing.Size(85, 15)
        Me.De_DefaultPrinter_LB.TabIndex = 459
        Me.De_DefaultPrinter_LB.Text = "Default Printer"
        '
        'Previous_TransNumber
        '
        Me.Previous_TransNumber.AutoSize = True
        Me.Previous_TransNumber.Location = New System.Drawing.Point(403, 225)
        Me.Previous_TransNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.Previous_TransNumber.Name = "Previous_TransNumber"
        Me.Previous_TransNumber.Size = New System.Drawing.Size(116, 20)
        Me.Previous_TransNumber.TabIndex = 497
        Me.Previous_TransNumber.TabStop = False
        Me.Previous_TransNumber.Tag = ""
        Me.Previous_TransNumber.Text = "Previous Trans No"
        Me.Previous_TransNumber.UseVisualStyleBackColor = True
        '
        'MRPValue0_Blank_CB
        '
        Me.MRPValue0_Blank_CB.AutoSize = True
        Me.MRPValue0_Blank_CB.Location = New System.Drawing.Point(403, 199)
        Me.MRPValue0_Blank_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.MRPValue0_Blank_CB.Name = "MRPValue0_Blank_CB"
        Me.MRPValue0_Blank_CB.Size = New System.Drawing.Size(136, 20)
        Me.MRPValue0_Blank_CB.TabIndex = 494
        Me.MRPValue0_Blank_CB.Text = "MRPValue0_Blank_CB"
        Me.MRPValue0_Blank_CB.UseVisualStyleBackColor = True
        '
        'BOLDITEM_CheckBox
        '
        Me.BOLDITEM_CheckBox.AutoSize = True
        Me.BOLDITEM_CheckBox.Location = New System.Drawing.Point(404, 145)
        Me.BOLDITEM_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.BOLDITEM_CheckBox.Name = "BOLDITEM_CheckBox"
        Me.BOLDITEM_CheckBox.Size = New System.Drawing.Size(136, 20)
        Me.BOLDITEM_CheckBox.TabIndex = 492
        Me.BOLDITEM_CheckBox.Text = "BOLDITEM_CheckBox"
        Me.BOLDITEM_CheckBox.UseVisualStyleBackColor = True
        '
        'Lan_MaGroupBox11
        '
        Me.Lan_MaGroupBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lan_MaGroupBox11.Controls.Add(Me.Label165)
        Me.Lan_MaGroupBox11.Controls.Add(Me.Lang_Row_No_TextBox)
        Me.Lan_MaGroupBox11.Controls.Add(Me.Retail_Lang_Option_CheckBox)
        Me.Lan_MaGroupBox11.Location = New System.Drawing.Point(425, 71)
        Me.Lan_MaGroupBox11.Margin = New System.Windows.Forms.Padding(4)
        Me.Lan_MaGroupBox11.Name = "Lan_MaGroupBox11"
        Me.Lan_MaGroupBox11.Padding = New System.Windows.Forms.Padding(4)
        Me.Lan_MaGroupBox11.Size = New System.Drawing.Size(220, 64)
        Me.Lan_MaGroupBox11.TabIndex = 495
        Me.Lan_MaGroupBox11.TabStop = False
        Me.Lan_MaGroupBox11.Text = "Language Single Option"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.Black
        Me.Label165.Location = New System.Drawing.Point(5, 42)
        Me.Label165.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(117, 16)
        Me.Label165.TabIndex = 452
        Me.Label165.Text = "Item Row No Print Setting"
        '
        'Lang_Row_No_TextBox
        '
        Me.Lang_Row_No_TextBox.Location = New System.Drawing.Point(171, 34)
        Me.Lang_Row_No_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Lang_Row_No_TextBox.Name = "Lang_Row_No_TextBox"
        Me.Lang_Row_No_TextBox.Size = New System.Drawing.Size(37, 22)
        Me.Lang_Row_No_TextBox.TabIndex = 451
        Me.Lang_Row_No_TextBox.Text = "0"
        '
        'Retail_Lang_Option_CheckBox
        '
        Me.Retail_Lang_Option_CheckBox.AutoSize = True
        Me.Retail_Lang_Option_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Retail_Lang_Option_CheckBox.Location = New System.Drawing.Point(7, 21)
        Me.Retail_Lang_Option_CheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Retail_Lang_Option_CheckBox.Name = "Retail_Lang_Option_CheckBox"
        Me.Retail_Lang_Option_CheckBox.Size = New System.Drawing.Size(108, 17)
        Me.Retail_Lang_Option_CheckBox.TabIndex = 421
        Me.Retail_Lang_Option_CheckBox.Text = "Language Option"
        Me.Retail_Lang_Option_CheckBox.UseVisualStyleBackColor = True
        '
        'De_ConSol_GST_Percentage_CheckBox4
        '
        Me.De_ConSol_GST_Percentage_CheckBox4.AutoSize = True
        Me.De_ConSol_GST_Percentage_CheckBox4.Location = New System.Drawing.Point(665, 471)
        Me.De_ConSol_GST_Percentage_CheckBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.De_ConSol_GST_Percentage_CheckBox4.Name = "De_ConSol_GST_Percentage_CheckBox4"
        Me.De_ConSol_GST_Percentage_CheckBox4.Size = New System.Drawing.Size(105, 20)
        Me.De_ConSol_GST_Percentage_CheckBox4.TabIndex = 486
        Me.De_ConSol_GST_Percentage_CheckBox4.Text = "Percentage Only"
        Me.De_ConSol_GST_Percentage_CheckBox4.UseVisualStyleBackColor = True
        '
        'Lang_ComboBox1
        '
        Me.Lang_ComboBox1.Location = New System.Drawing.Point(413, 175)
        Me.Lang_ComboBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.Lang_ComboBox1.Name = "Lang_ComboBox1"
        Me.Lang_ComboBox1.Size = New System.Drawing.Size(132, 22)
        Me.Lang_ComboBox1.TabIndex = 496
        Me.Lang_ComboBox1.Text = "Lang_ComboBox1"
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox17.Controls.Add(Me.RowNo_AlignData_LineStart_LB)
        Me.GroupBox17.Controls.Add(Me.End_AlignedDataPrint_TB)
        Me.GroupBox17.Controls.Add(Me.End_AlignedDataPrint_LB)
        Me.GroupBox17.Controls.Add(Me.RowNo_AlignData_LB)
        Me.GroupBox17.Controls.Add(Me.AD_Label_LB)
        Me.GroupBox17.Controls.Add(Me.ADMaxSize_TB)
        Me.GroupBox17.Controls.Add(Me.Label277)
        Me.GroupBox17.Location = New System.Drawing.Point(663, 276)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox17.Size = New System.Drawing.Size(361, 87)
        Me.GroupBox17.TabIndex = 481
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Alilgned DATA"
        '
        'RowNo_AlignData_LineStart_LB
        '
        Me.RowNo_AlignData_LineStart_LB.AllowDrop = True
        Me.RowNo_AlignData_LineStart_LB.AutoSize = True
        Me.RowNo_AlignData_LineStart_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RowNo_AlignData_LineStart_LB.ForeColor = System.Drawing.Color.Black
        Me.RowNo_AlignData_LineStart_LB.Location = New System.Drawing.Point(136, 54)
        Me.RowNo_AlignData_LineStart_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RowNo_AlignData_LineStart_LB.Name = "RowNo_AlignData_LineStart_LB"
        Me.RowNo_AlignData_LineStart_LB.Size = New System.Drawing.Size(56, 15)
        Me.RowNo_AlignData_LineStart_LB.TabIndex = 464
        Me.RowNo_AlignData_LineStart_LB.Text = "LineStart"
        '
        'End_AlignedDataPrint_TB
        '
        Me.End_AlignedDataPrint_TB.Location = New System.Drawing.Point(280, 50)
        Me.End_AlignedDataPrint_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.End_AlignedDataPrint_TB.Multiline = True
        Me.End_AlignedDataPrint_TB.Name = "End_AlignedDataPrint_TB"
        Me.End_AlignedDataPrint_TB.ReadOnly = True
        Me.End_AlignedDataPrint_TB.Size = New System.Drawing.Size(51, 24)
        Me.End_AlignedDataPrint_TB.TabIndex = 463
        '
        'End_AlignedDataPrint_LB
        '
        Me.End_AlignedDataPrint_LB.Location = New System.Drawing.Point(279, 12)
        Me.End_AlignedDataPrint_LB.Margin = New System.Windows.Forms.Padding(4)
        Me.End_AlignedDataPrint_LB.Multiline = True
        Me.End_AlignedDataPrint_LB.Name = "End_AlignedDataPrint_LB"
        Me.End_AlignedDataPrint_LB.ReadOnly = True
        Me.End_AlignedDataPrint_LB.Size = New System.Drawing.Size(51, 24)
        Me.End_AlignedDataPrint_LB.TabIndex = 462
        '
        'RowNo_AlignData_LB
        '
        Me.RowNo_AlignData_LB.AutoSize = True
        Me.RowNo_AlignData_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RowNo_AlignData_LB.ForeColor = System.Drawing.Color.Black
        Me.RowNo_AlignData_LB.Location = New System.Drawing.Point(215, 55)
        Me.RowNo_AlignData_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RowNo_AlignData_LB.Name = "RowNo_AlignData_LB"
        Me.RowNo_AlignData_LB.Size = New System.Drawing.Size(48, 15)
        Me.RowNo_AlignData_LB.TabIndex = 461
        Me.RowNo_AlignData_LB.Text = "RowNo"
        '
        'AD_Label_LB
        '
        Me.AD_Label_LB.AutoSize = True
        Me.AD_Label_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD_Label_LB.ForeColor = System.Drawing.Color.Black
        Me.AD_Label_LB.Location = New System.Drawing.Point(20, 55)
        Me.AD_Label_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AD_Label_LB.Name = "AD_Label_LB"
        Me.AD_Label_LB.Size = New System.Drawing.Size(40, 15)
        Me.AD_Label_LB.TabIndex = 459
        Me.AD_Label_LB.Text = "I.Field"
        '
        'ADMaxSize_TB
        '
        Me.ADMaxSize_TB.Location = New System.Drawing.Point(149, 26)
        Me.ADMaxSize_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.ADMaxSize_TB.Name = "ADMaxSize_TB"
        Me.ADMaxSize_TB.Size = New System.Drawing.Size(56, 22)
        Me.ADMaxSize_TB.TabIndex = 457
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.ForeColor = System.Drawing.Color.Black
        Me.Label277.Location = New System.Drawing.Point(20, 26)
        Me.Label277.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(92, 15)
        Me.Label277.TabIndex = 456
        Me.Label277.Text = "Label Max Size"
        '
        'De_WaitPrintSelect_CheckBox1
        '
        Me.De_WaitPrintSelect_CheckBox1.AutoSize = True
        Me.De_WaitPrintSelect_CheckBox1.Checked = True
        Me.De_WaitPrintSelect_CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.De_WaitPrintSelect_CheckBox1.Location = New System.Drawing.Point(668, 69)
        Me.De_WaitPrintSelect_CheckBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.De_WaitPrintSelect_CheckBox1.Name = "De_WaitPrintSelect_CheckBox1"
        Me.De_WaitPrintSelect_CheckBox1.Size = New System.Drawing.Size(161, 20)
        Me.De_WaitPrintSelect_CheckBox1.TabIndex = 458
        Me.De_WaitPrintSelect_CheckBox1.Text = "Wait and Show Printer Select"
        Me.De_WaitPrintSelect_CheckBox1.UseVisualStyleBackColor = True
        '
        'Search_CVNameAnyPart_CB
        '
        Me.Search_CVNameAnyPart_CB.AutoSize = True
        Me.Search_CVNameAnyPart_CB.Checked = True
        Me.Search_CVNameAnyPart_CB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Search_CVNameAnyPart_CB.Location = New System.Drawing.Point(671, 204)
        Me.Search_CVNameAnyPart_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.Search_CVNameAnyPart_CB.Name = "Search_CVNameAnyPart_CB"
        Me.Search_CVNameAnyPart_CB.Size = New System.Drawing.Size(146, 20)
        Me.Search_CVNameAnyPart_CB.TabIndex = 450
        Me.Search_CVNameAnyPart_CB.Text = "CV Search Mob Any Part"
        Me.Search_CVNameAnyPart_CB.UseVisualStyleBackColor = True
        '
        'SearchProductNameAnyPart_CB
        '
        Me.SearchProductNameAnyPart_CB.AutoSize = True
        Me.SearchProductNameAnyPart_CB.Checked = True
        Me.SearchProductNameAnyPart_CB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SearchProductNameAnyPart_CB.Location = New System.Drawing.Point(668, 128)
        Me.SearchProductNameAnyPart_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.SearchProductNameAnyPart_CB.Name = "SearchProductNameAnyPart_CB"
        Me.SearchProductNameAnyPart_CB.Size = New System.Drawing.Size(174, 20)
        Me.SearchProductNameAnyPart_CB.TabIndex = 307
        Me.SearchProductNameAnyPart_CB.Text = "Search Product Name Any Part"
        Me.SearchProductNameAnyPart_CB.UseVisualStyleBackColor = True
        '
        'With_HSN_CheckBox
        '
        Me.With_HSN_CheckBox.AutoSize = True
        Me.With_HSN_CheckBox.Location = New System.Drawing.Point(665, 396)
        Me.With_HSN_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.With_HSN_CheckBox.Name = "With_HSN_CheckBox"
        Me.With_HSN_CheckBox.Size = New System.Drawing.Size(107, 20)
        Me.With_HSN_CheckBox.TabIndex = 485
        Me.With_HSN_CheckBox.Text = "With  Group HSN"
        Me.With_HSN_CheckBox.UseVisualStyleBackColor = True
        '
        'De_HeaderGST_Sort_CheckBox3
        '
        Me.De_HeaderGST_Sort_CheckBox3.AutoSize = True
        Me.De_HeaderGST_Sort_CheckBox3.Location = New System.Drawing.Point(665, 422)
        Me.De_HeaderGST_Sort_CheckBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.De_HeaderGST_Sort_CheckBox3.Name = "De_HeaderGST_Sort_CheckBox3"
        Me.De_HeaderGST_Sort_CheckBox3.Size = New System.Drawing.Size(228, 20)
    End Sub

End Class
