Partial Class eInvoice
       Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eInvoice))
        Me.PrintMethod_Cbx_01.Items.AddRange(New Object() {"M01", "M02", "M03", "M04", "M05", "M06"})
        Me.PrintMethod_Cbx_01.Location = New System.Drawing.Point(70, 19)
        Me.PrintMethod_Cbx_01.Name = "PrintMethod_Cbx_01"
        Me.PrintMethod_Cbx_01.Size = New System.Drawing.Size(107, 24)
        Me.PrintMethod_Cbx_01.TabIndex = 431
        Me.PrintMethod_Cbx_01.Text = "M01"
        '
        'Change_Start_SerieNo
        '
        Me.Change_Start_SerieNo.AutoSize = True
        Me.Change_Start_SerieNo.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Change_Start_SerieNo.ForeColor = System.Drawing.Color.Red
        Me.Change_Start_SerieNo.Location = New System.Drawing.Point(14, 358)
        Me.Change_Start_SerieNo.Name = "Change_Start_SerieNo"
        Me.Change_Start_SerieNo.Size = New System.Drawing.Size(190, 22)
        Me.Change_Start_SerieNo.TabIndex = 525
        Me.Change_Start_SerieNo.Text = "Change_Start_SerieNo"
        Me.Change_Start_SerieNo.UseVisualStyleBackColor = True
        '
        'CurrencyAPI
        '
        Me.CurrencyAPI.Controls.Add(Me.CurrencyAPI_01_Txt)
        Me.CurrencyAPI.Controls.Add(Me.Label75)
        Me.CurrencyAPI.Location = New System.Drawing.Point(680, 195)
        Me.CurrencyAPI.Name = "CurrencyAPI"
        Me.CurrencyAPI.Size = New System.Drawing.Size(184, 111)
        Me.CurrencyAPI.TabIndex = 524
        Me.CurrencyAPI.TabStop = False
        Me.CurrencyAPI.Text = "Curency API"
        '
        'CurrencyAPI_01_Txt
        '
        Me.CurrencyAPI_01_Txt.Location = New System.Drawing.Point(10, 35)
        Me.CurrencyAPI_01_Txt.Margin = New System.Windows.Forms.Padding(4)
        Me.CurrencyAPI_01_Txt.Multiline = True
        Me.CurrencyAPI_01_Txt.Name = "CurrencyAPI_01_Txt"
        Me.CurrencyAPI_01_Txt.Size = New System.Drawing.Size(143, 63)
        Me.CurrencyAPI_01_Txt.TabIndex = 323
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(9, 18)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(85, 13)
        Me.Label75.TabIndex = 322
        Me.Label75.Text = "currencyapi.com"
        '
        'Setting_Tax_GroupBox
        '
        Me.Setting_Tax_GroupBox.BackColor = System.Drawing.Color.Salmon
        Me.Setting_Tax_GroupBox.Controls.Add(Me.Gross_With_Decimal_Cbx)
        Me.Setting_Tax_GroupBox.Controls.Add(Me.DocumentType_Set_CB)
        Me.Setting_Tax_GroupBox.Controls.Add(Me.Label72)
        Me.Setting_Tax_GroupBox.Controls.Add(Me.UnitComboBox)
        Me.Setting_Tax_GroupBox.Controls.Add(Me.HSNBaseNotBarcode_CheckBox)
        Me.Setting_Tax_GroupBox.Controls.Add(Me.Default_HSN2nd)
        Me.Setting_Tax_GroupBox.Controls.Add(Me.Multi_HSN_CB)
        Me.Setting_Tax_GroupBox.Controls.Add(Me.GrP_TCS_Setting)
        Me.Setting_Tax_GroupBox.Controls.Add(Me.De_ShowPriceSelection_CheckBox)
        Me.Setting_Tax_GroupBox.Controls.Add(Me.De_Composite_Invoice_CB)
        Me.Setting_Tax_GroupBox.Controls.Add(Me.De_PriceDefault_LB)
        Me.Setting_Tax_GroupBox.Controls.Add(Me.De_PriceDefault_ComboBox)
        Me.Setting_Tax_GroupBox.Controls.Add(Me.De_RateHelp_CheckBox1)
        Me.Setting_Tax_GroupBox.Controls.Add(Me.De_PriceIncludedTax_CB)
        Me.Setting_Tax_GroupBox.Controls.Add(Me.Label32)
        Me.Setting_Tax_GroupBox.Controls.Add(Me.De_TariffASHSN_CheckBox1)
        Me.Setting_Tax_GroupBox.Controls.Add(Me.UQC_ComboBox)
        Me.Setting_Tax_GroupBox.Controls.Add(Me.GST_CheckBox)
        Me.Setting_Tax_GroupBox.Controls.Add(Me.HSNBaseInvoice_CheckBox)
        Me.Setting_Tax_GroupBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Setting_Tax_GroupBox.ForeColor = System.Drawing.Color.Black
        Me.Setting_Tax_GroupBox.Location = New System.Drawing.Point(9, 5)
        Me.Setting_Tax_GroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Setting_Tax_GroupBox.Name = "Setting_Tax_GroupBox"
        Me.Setting_Tax_GroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.Setting_Tax_GroupBox.Size = New System.Drawing.Size(438, 262)
        Me.Setting_Tax_GroupBox.TabIndex = 503
        Me.Setting_Tax_GroupBox.TabStop = False
        Me.Setting_Tax_GroupBox.Text = "Tax && Statutory"
        '
        'Gross_With_Decimal_Cbx
        '
        Me.Gross_With_Decimal_Cbx.AutoSize = True
        Me.Gross_With_Decimal_Cbx.Location = New System.Drawing.Point(233, 39)
        Me.Gross_With_Decimal_Cbx.Name = "Gross_With_Decimal_Cbx"
        Me.Gross_With_Decimal_Cbx.Size = New System.Drawing.Size(143, 20)
        Me.Gross_With_Decimal_Cbx.TabIndex = 506
        Me.Gross_With_Decimal_Cbx.Text = "Gross With Decimal"
        Me.Gross_With_Decimal_Cbx.UseVisualStyleBackColor = True
        '
        'DocumentType_Set_CB
        '
        Me.DocumentType_Set_CB.FormattingEnabled = True
        Me.DocumentType_Set_CB.Items.AddRange(New Object() {"INVOICE", "CREDIT NOTE", "DEBIT NOTE", "OTHER_DOCUMENT"})
        Me.DocumentType_Set_CB.Location = New System.Drawing.Point(138, 12)
        Me.DocumentType_Set_CB.Name = "DocumentType_Set_CB"
        Me.DocumentType_Set_CB.Size = New System.Drawing.Size(121, 24)
        Me.DocumentType_Set_CB.TabIndex = 505
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(15, 17)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(97, 16)
        Me.Label72.TabIndex = 504
        Me.Label72.Text = "Document Type"
        '
        'De_RateHelp_CheckBox1
        '
        Me.De_RateHelp_CheckBox1.AutoSize = True
        Me.De_RateHelp_CheckBox1.Location = New System.Drawing.Point(191, 234)
        Me.De_RateHelp_CheckBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.De_RateHelp_CheckBox1.Name = "De_RateHelp_CheckBox1"
        Me.De_RateHelp_CheckBox1.Size = New System.Drawing.Size(109, 20)
        Me.De_RateHelp_CheckBox1.TabIndex = 432
        Me.De_RateHelp_CheckBox1.Text = "Price Fix Rate"
        Me.De_RateHelp_CheckBox1.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(11, 161)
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
        Me.De_TariffASHSN_CheckBox1.Location = New System.Drawing.Point(17, 66)
        Me.De_TariffASHSN_CheckBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.De_TariffASHSN_CheckBox1.Name = "De_TariffASHSN_CheckBox1"
        Me.De_TariffASHSN_CheckBox1.Size = New System.Drawing.Size(104, 20)
        Me.De_TariffASHSN_CheckBox1.TabIndex = 431
        Me.De_TariffASHSN_CheckBox1.Text = "Tariff AS HSN"
        Me.De_TariffASHSN_CheckBox1.UseVisualStyleBackColor = True
        '
        'UQC_ComboBox
        '
        Me.UQC_ComboBox.FormattingEnabled = True
        Me.UQC_ComboBox.Items.AddRange(New Object() {"BAG-BAG", "BGS-BAGS", "BKL-BUCKLES", "BOU-BOU", "BOX-BOX", "BTL-BOTTLES", "BUN-BUNCHES", "CBM-CUBIC METER", "CCM-CUBIC CENTIMETER", "CIN-CUBIC INCHES", "CMS-CENTIMETER", "CQM-CUBIC METERS", "CTN-CARTON", "DOZ-DOZEN", "DRM-DRUM", "FTS-FEET", "GGR-GREAT GROSS", "GMS-GRAMS", "GRS-GROSS", "GYD-GROSS YARDS", "HKS-HANKS", "INC-INCHES", "KGS-Kilograms", "KLR-KILOLITER", "KME-KILOMETERS", "LBS-POUNDS", "LOT-LOTS", "LTR-LITERS", "MGS-MILLI GRAMS", "MTR-METER", "MTS-METRIC TON", "NOS-Numbers", "ODD-ODDS", "PAC-PACKS", "PCS-Pieces", "PRS-PAIRS", "QTL-QUINTAL", "ROL-ROLLS", "SDM-DECAMETER SQUARE", "SET-SETS", "SHT-SHEETS", "SQF-SQUARE FEET", "SQI-SQUARE INCHES", "SQM-SQUARE METER", "SQY-SQUARE YARDS", "TBS-TABLETS", "THD-THOUSANDS", "TOL-TOLA", "TON-GREAT BRITAIN TON", "TUB-TUBES", "UGS-US GALLONS", "UNT-UNITS", "VLS-Vials", "YDS-YARDS", "YDS-YARDS", "OTH-OTHERS"})
        Me.UQC_ComboBox.Location = New System.Drawing.Point(196, 158)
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
        Me.GST_CheckBox.Location = New System.Drawing.Point(17, 41)
        Me.GST_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.GST_CheckBox.Name = "GST_CheckBox"
        Me.GST_CheckBox.Size = New System.Drawing.Size(52, 20)
        Me.GST_CheckBox.TabIndex = 425
        Me.GST_CheckBox.Text = "GST"
        Me.GST_CheckBox.UseVisualStyleBackColor = True
        '
        'HSNBaseInvoice_CheckBox
        '
        Me.HSNBaseInvoice_CheckBox.AutoSize = True
        Me.HSNBaseInvoice_CheckBox.Location = New System.Drawing.Point(12, 211)
        Me.HSNBaseInvoice_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.HSNBaseInvoice_CheckBox.Name = "HSNBaseInvoice_CheckBox"
        Me.HSNBaseInvoice_CheckBox.Size = New System.Drawing.Size(130, 20)
        Me.HSNBaseInvoice_CheckBox.TabIndex = 461
        Me.HSNBaseInvoice_CheckBox.Text = "HSN Base Invoice"
        Me.HSNBaseInvoice_CheckBox.UseVisualStyleBackColor = True
        '
        'AutosetPanel1
        '
        Me.AutosetPanel1.BackColor = System.Drawing.Color.LightPink
        Me.AutosetPanel1.Controls.Add(Me.De_Auto_NextNo_Save_CB)
        Me.AutosetPanel1.Controls.Add(Me.De_Auto_NextNo_CheckBox)
        Me.AutosetPanel1.Controls.Add(Me.De_Auto_SLNo_CheckBox)
        Me.AutosetPanel1.Location = New System.Drawing.Point(9, 272)
        Me.AutosetPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.AutosetPanel1.Name = "AutosetPanel1"
        Me.AutosetPanel1.Size = New System.Drawing.Size(193, 81)
        Me.AutosetPanel1.TabIndex = 501
        '
        'Total_Help_TabPage
        '
        Me.Total_Help_TabPage.Controls.Add(Me.Total_Help_GroupBox)
        Me.Total_Help_TabPage.Location = New System.Drawing.Point(4, 25)
        Me.Total_Help_TabPage.Name = "Total_Help_TabPage"
        Me.Total_Help_TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Total_Help_TabPage.Size = New System.Drawing.Size(986, 713)
        Me.Total_Help_TabPage.TabIndex = 1
        Me.Total_Help_TabPage.Text = "Total Help "
        Me.Total_Help_TabPage.UseVisualStyleBackColor = True
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.ProductVsCustomer_CB)
        Me.TabPage16.Controls.Add(Me.De_StockNoDisplay_GB)
        Me.TabPage16.Controls.Add(Me.Limit_Ref_TextBox)
        Me.TabPage16.Controls.Add(Me.ST_Exempted_Sale)
        Me.TabPage16.Controls.Add(Me.cboPrinter)
        Me.TabPage16.Controls.Add(Me.MRPValue0_Blank_CB)
        Me.TabPage16.Controls.Add(Me.DecRefAdjHeight_CheckBox)
        Me.TabPage16.Controls.Add(Me.DualBackColor_CB)
        Me.TabPage16.Controls.Add(Me.BOLDITEM_CheckBox)
        Me.TabPage16.Controls.Add(Me.Label65)
        Me.TabPage16.Controls.Add(Me.Lang_ComboBox1)
        Me.TabPage16.Controls.Add(Me.DualColorRow_CheckBox)
        Me.TabPage16.Controls.Add(Me.ReferenceHelp_CheckBox)
        Me.TabPage16.Controls.Add(Me.Search_CVNameAnyPart_CB)
        Me.TabPage16.Controls.Add(Me.GroupBox17)
        Me.TabPage16.Location = New System.Drawing.Point(4, 25)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(986, 713)
        Me.TabPage16.TabIndex = 2
        Me.TabPage16.Text = "Main_02"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'ProductVsCustomer_CB
        '
        Me.ProductVsCustomer_CB.AutoSize = True
        Me.ProductVsCustomer_CB.Checked = True
        Me.ProductVsCustomer_CB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ProductVsCustomer_CB.Location = New System.Drawing.Point(21, 204)
        Me.ProductVsCustomer_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.ProductVsCustomer_CB.Name = "ProductVsCustomer_CB"
        Me.ProductVsCustomer_CB.Size = New System.Drawing.Size(125, 20)
        Me.ProductVsCustomer_CB.TabIndex = 526
        Me.ProductVsCustomer_CB.Text = "Product Vs Customer"
        Me.ProductVsCustomer_CB.UseVisualStyleBackColor = True
        '
        'De_StockNoDisplay_GB
        '
        Me.De_StockNoDisplay_GB.BackColor = System.Drawing.Color.Gainsboro
        Me.De_StockNoDisplay_GB.Controls.Add(Me.AutoSelectCB_Sel)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.AutoSelectCB)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.Custom_Option22)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.Custom_Option21)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.Custom_Option12)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.Custom_Option11)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.De_Custome_RadioButton)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.Sl_withAddlTxt_CheckBox)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.Label211)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.De_Exp_Max_YR)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.De_Exp_Max_List)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.De_SerialNo_PrefixText)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.De_WithPrice_CheckBox)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.HideZero_Stock_CheckBox)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.Label156)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.Label155)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.De_EntertoNonSel_CheckBox)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.De_Batch_Expire_Radio_button)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.De_Desc_CheckBox2)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.De_NoSelection_RadioButton2)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.De_SerialNo_RadioButton1)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.De_Expiry_RadioButton1)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.ViewStockQty_CheckBox)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.SVC_StockRestrict_CB)
        Me.De_StockNoDisplay_GB.Controls.Add(Me.SVC_CVBased_CB)
        Me.De_StockNoDisplay_GB.Location = New System.Drawing.Point(516, 157)
        Me.De_StockNoDisplay_GB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_StockNoDisplay_GB.Name = "De_StockNoDisplay_GB"
        Me.De_StockNoDisplay_GB.Padding = New System.Windows.Forms.Padding(4)
        Me.De_StockNoDisplay_GB.Size = New System.Drawing.Size(499, 265)
        Me.De_StockNoDisplay_GB.TabIndex = 512
        Me.De_StockNoDisplay_GB.TabStop = False
        Me.De_StockNoDisplay_GB.Text = "Stock View Control"
        '
        'Custom_Option11
        '
        Me.Custom_Option11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Custom_Option11.FormattingEnabled = True
        Me.Custom_Option11.Location = New System.Drawing.Point(148, 166)
        Me.Custom_Option11.Margin = New System.Windows.Forms.Padding(4)
        Me.Custom_Option11.Name = "Custom_Option11"
        Me.Custom_Option11.Size = New System.Drawing.Size(208, 24)
        Me.Custom_Option11.TabIndex = 475
        '
        'De_Custome_RadioButton
        '
        Me.De_Custome_RadioButton.AutoSize = True
        Me.De_Custome_RadioButton.Location = New System.Drawing.Point(9, 161)
        Me.De_Custome_RadioButton.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Custome_RadioButton.Name = "De_Custome_RadioButton"
        Me.De_Custome_RadioButton.Size = New System.Drawing.Size(60, 20)
        Me.De_Custome_RadioButton.TabIndex = 474
        Me.De_Custome_RadioButton.Text = "Custom"
        Me.De_Custome_RadioButton.UseVisualStyleBackColor = True
        '
        'Sl_withAddlTxt_CheckBox
        '
        Me.Sl_withAddlTxt_CheckBox.Location = New System.Drawing.Point(304, 126)
        Me.Sl_withAddlTxt_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Sl_withAddlTxt_CheckBox.Name = "Sl_withAddlTxt_CheckBox"
        Me.Sl_withAddlTxt_CheckBox.Size = New System.Drawing.Size(132, 41)
        Me.Sl_withAddlTxt_CheckBox.TabIndex = 473
        Me.Sl_withAddlTxt_CheckBox.Text = "With Addl Text"
        Me.Sl_withAddlTxt_CheckBox.UseVisualStyleBackColor = True
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.Black
        Me.Label211.Location = New System.Drawing.Point(3, 53)
        Me.Label211.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(87, 15)
        Me.Label211.TabIndex = 472
        Me.Label211.Text = "Stk View Width"
        '
        'De_Exp_Max_YR
        '
        Me.De_Exp_Max_YR.Location = New System.Drawing.Point(531, 66)
        Me.De_Exp_Max_YR.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Exp_Max_YR.Name = "De_Exp_Max_YR"
        Me.De_Exp_Max_YR.Size = New System.Drawing.Size(31, 22)
        Me.De_Exp_Max_YR.TabIndex = 323
        Me.De_Exp_Max_YR.Text = "3"
        '
        'De_Exp_Max_List
        '
        Me.De_Exp_Max_List.Location = New System.Drawing.Point(488, 20)
        Me.De_Exp_Max_List.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Exp_Max_List.Name = "De_Exp_Max_List"
        Me.De_Exp_Max_List.Size = New System.Drawing.Size(31, 22)
        Me.De_Exp_Max_List.TabIndex = 325
        Me.De_Exp_Max_List.Text = "15"
        Me.De_Exp_Max_List.Visible = False
        '
        'De_SerialNo_PrefixText
        '
        Me.De_SerialNo_PrefixText.Location = New System.Drawing.Point(127, 53)
        Me.De_SerialNo_PrefixText.Margin = New System.Windows.Forms.Padding(4)
        Me.De_SerialNo_PrefixText.Name = "De_SerialNo_PrefixText"
        Me.De_SerialNo_PrefixText.Size = New System.Drawing.Size(59, 22)
        Me.De_SerialNo_PrefixText.TabIndex = 471
        '
        'De_WithPrice_CheckBox
        '
        Me.De_WithPrice_CheckBox.AutoSize = True
        Me.De_WithPrice_CheckBox.Location = New System.Drawing.Point(304, 20)
        Me.De_WithPrice_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_WithPrice_CheckBox.Name = "De_WithPrice_CheckBox"
        Me.De_WithPrice_CheckBox.Size = New System.Drawing.Size(80, 20)
        Me.De_WithPrice_CheckBox.TabIndex = 328
        Me.De_WithPrice_CheckBox.Text = "With Pricing"
        Me.De_WithPrice_CheckBox.UseVisualStyleBackColor = True
        '
        'HideZero_Stock_CheckBox
        '
        Me.HideZero_Stock_CheckBox.AutoSize = True
        Me.HideZero_Stock_CheckBox.Location = New System.Drawing.Point(383, 49)
        Me.HideZero_Stock_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.HideZero_Stock_CheckBox.Name = "HideZero_Stock_CheckBox"
        Me.HideZero_Stock_CheckBox.Size = New System.Drawing.Size(102, 20)
        Me.HideZero_Stock_CheckBox.TabIndex = 327
        Me.HideZero_Stock_CheckBox.Text = "Hide Zero Stock"
        Me.HideZero_Stock_CheckBox.UseVisualStyleBackColor = True
        Me.HideZero_Stock_CheckBox.Visible = False
        '
        'Label156
        '
        Me.Label156.Location = New System.Drawing.Point(431, 22)
        Me.Label156.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(63, 33)
        Me.Label156.TabIndex = 326
        Me.Label156.Text = "Max List"
        Me.Label156.Visible = False
        '
        'Label155
        '
        Me.Label155.Location = New System.Drawing.Point(448, 90)
        Me.Label155.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(83, 33)
        Me.Label155.TabIndex = 324
        Me.Label155.Text = "Inv Max Yr"
        '
        'De_EntertoNonSel_CheckBox
        '
        Me.De_EntertoNonSel_CheckBox.Checked = True
        Me.De_EntertoNonSel_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.De_EntertoNonSel_CheckBox.Location = New System.Drawing.Point(243, 41)
        Me.De_EntertoNonSel_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_EntertoNonSel_CheckBox.Name = "De_EntertoNonSel_CheckBox"
        Me.De_EntertoNonSel_CheckBox.Size = New System.Drawing.Size(132, 41)
        Me.De_EntertoNonSel_CheckBox.TabIndex = 322
        Me.De_EntertoNonSel_CheckBox.Text = "Enter to Non Selection"
        Me.De_EntertoNonSel_CheckBox.UseVisualStyleBackColor = True
        '
        'De_Batch_Expire_Radio_button
        '
        Me.De_Batch_Expire_Radio_button.AutoSize = True
        Me.De_Batch_Expire_Radio_button.Location = New System.Drawing.Point(129, 137)
        Me.De_Batch_Expire_Radio_button.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Batch_Expire_Radio_button.Name = "De_Batch_Expire_Radio_button"
        Me.De_Batch_Expire_Radio_button.Size = New System.Drawing.Size(118, 20)
        Me.De_Batch_Expire_Radio_button.TabIndex = 321
        Me.De_Batch_Expire_Radio_button.Text = "Batch No/ Expiry Dt"
        Me.De_Batch_Expire_Radio_button.UseVisualStyleBackColor = True
        '
        'De_Desc_CheckBox2
        '
        Me.De_Desc_CheckBox2.AutoSize = True
        Me.De_Desc_CheckBox2.Checked = True
        Me.De_Desc_CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.De_Desc_CheckBox2.Location = New System.Drawing.Point(197, 20)
        Me.De_Desc_CheckBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Desc_CheckBox2.Name = "De_Desc_CheckBox2"
        Me.De_Desc_CheckBox2.Size = New System.Drawing.Size(81, 20)
        Me.De_Desc_CheckBox2.TabIndex = 320
        Me.De_Desc_CheckBox2.Text = "Desc Order"
        Me.De_Desc_CheckBox2.UseVisualStyleBackColor = True
        '
        'De_NoSelection_RadioButton2
        '
        Me.De_NoSelection_RadioButton2.AutoSize = True
        Me.De_NoSelection_RadioButton2.Checked = True
        Me.De_NoSelection_RadioButton2.Location = New System.Drawing.Point(8, 112)
        Me.De_NoSelection_RadioButton2.Margin = New System.Windows.Forms.Padding(4)
        Me.De_NoSelection_RadioButton2.Name = "De_NoSelection_RadioButton2"
        Me.De_NoSelection_RadioButton2.Size = New System.Drawing.Size(84, 20)
        Me.De_NoSelection_RadioButton2.TabIndex = 319
        Me.De_NoSelection_RadioButton2.TabStop = True
        Me.De_NoSelection_RadioButton2.Text = "No Selection"
        Me.De_NoSelection_RadioButton2.UseVisualStyleBackColor = True
        '
        'De_SerialNo_RadioButton1
        '
        Me.De_SerialNo_RadioButton1.AutoSize = True
        Me.De_SerialNo_RadioButton1.Location = New System.Drawing.Point(8, 137)
        Me.De_SerialNo_RadioButton1.Margin = New System.Windows.Forms.Padding(4)
        Me.De_SerialNo_RadioButton1.Name = "De_SerialNo_RadioButton1"
        Me.De_SerialNo_RadioButton1.Size = New System.Drawing.Size(72, 20)
        Me.De_SerialNo_RadioButton1.TabIndex = 318
        Me.De_SerialNo_RadioButton1.Text = "Serial No "
        Me.De_SerialNo_RadioButton1.UseVisualStyleBackColor = True
        '
        'De_Expiry_RadioButton1
        '
        Me.De_Expiry_RadioButton1.AutoSize = True
        Me.De_Expiry_RadioButton1.Location = New System.Drawing.Point(128, 114)
        Me.De_Expiry_RadioButton1.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Expiry_RadioButton1.Name = "De_Expiry_RadioButton1"
        Me.De_Expiry_RadioButton1.Size = New System.Drawing.Size(81, 20)
        Me.De_Expiry_RadioButton1.TabIndex = 317
        Me.De_Expiry_RadioButton1.Text = "Expiry Date"
        Me.De_Expiry_RadioButton1.UseVisualStyleBackColor = True
        '
        'ViewStockQty_CheckBox
        '
        Me.ViewStockQty_CheckBox.AutoSize = True
        Me.ViewStockQty_CheckBox.Location = New System.Drawing.Point(8, 18)
        Me.ViewStockQty_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ViewStockQty_CheckBox.Name = "ViewStockQty_CheckBox"
        Me.ViewStockQty_CheckBox.Size = New System.Drawing.Size(121, 20)
        Me.ViewStockQty_CheckBox.TabIndex = 316
        Me.ViewStockQty_CheckBox.Text = " View Stock Quantity"
        Me.ViewStockQty_CheckBox.UseVisualStyleBackColor = True
        '
        'SVC_StockRestrict_CB
        '
        Me.SVC_StockRestrict_CB.AutoSize = True
        Me.SVC_StockRestrict_CB.Location = New System.Drawing.Point(24, 185)
        Me.SVC_StockRestrict_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.SVC_StockRestrict_CB.Name = "SVC_StockRestrict_CB"
        Me.SVC_StockRestrict_CB.Size = New System.Drawing.Size(88, 20)
        Me.SVC_StockRestrict_CB.TabIndex = 479
        Me.SVC_StockRestrict_CB.Text = "Stock Restrict"
        Me.SVC_StockRestrict_CB.UseVisualStyleBackColor = True
        '
        'SVC_CVBased_CB
        '
        Me.SVC_CVBased_CB.AutoSize = True
        Me.SVC_CVBased_CB.Location = New System.Drawing.Point(37, 207)
        Me.SVC_CVBased_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.SVC_CVBased_CB.Name = "SVC_CVBased_CB"
        Me.SVC_CVBased_CB.Size = New System.Drawing.Size(74, 20)
        Me.SVC_CVBased_CB.TabIndex = 480
        Me.SVC_CVBased_CB.Text = "VC Based"
        Me.SVC_CVBased_CB.UseVisualStyleBackColor = True
        '
        'ST_Exempted_Sale
        '
        Me.ST_Exempted_Sale.AutoSize = True
        Me.ST_Exempted_Sale.ForeColor = System.Drawing.Color.DarkBlue
        Me.ST_Exempted_Sale.Location = New System.Drawing.Point(301, 188)
        Me.ST_Exempted_Sale.Margin = New System.Windows.Forms.Padding(4)
        Me.ST_Exempted_Sale.Name = "ST_Exempted_Sale"
        Me.ST_Exempted_Sale.Size = New System.Drawing.Size(98, 20)
        Me.ST_Exempted_Sale.TabIndex = 513
        Me.ST_Exempted_Sale.TabStop = False
        Me.ST_Exempted_Sale.Text = "Tax Exempted "
        Me.ST_Exempted_Sale.UseVisualStyleBackColor = True
        '
        'MRPValue0_Blank_CB
        '
        Me.MRPValue0_Blank_CB.AutoSize = True
        Me.MRPValue0_Blank_CB.Location = New System.Drawing.Point(301, 104)
        Me.MRPValue0_Blank_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.MRPValue0_Blank_CB.Name = "MRPValue0_Blank_CB"
        Me.MRPValue0_Blank_CB.Size = New System.Drawing.Size(136, 20)
        Me.MRPValue0_Blank_CB.TabIndex = 494
        Me.MRPValue0_Blank_CB.Text = "MRPValue0_Blank_CB"
        Me.MRPValue0_Blank_CB.UseVisualStyleBackColor = True
        '
        'DualBackColor_CB
        '
        Me.DualBackColor_CB.BackColor = System.Drawing.Color.LightCyan
        Me.DualBackColor_CB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.DualBackColor_CB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DualBackColor_CB.FormattingEnabled = True
        Me.DualBackColor_CB.Items.AddRange(New Object() {"#000000", "#000080", "#00008B", "#0000CD", "#0000EE", "#0000FF", "#006400", "#00688B", "#008000", "#008080", "#00868B", "#008B00", "#008B45", "#008B8B", "#009ACD", "#00B2EE", "#00BFFF", "#00C5CD", "#00C78C", "#00C957", "#00CD00", "#00CD66", "#00CDCD", "#00CED1", "#00E5EE", "#00EE00", "#00EE76", "#00EEEE", "#00F5FF", "#00FA9A", "#00FF00", "#00FF7F", "#00FFFF", "#030303", "#03A89E", "#050505", "#080808", "#0A0A0A", "#0D0D0D", "#0F0F0F", "#104E8B", "#121212", "#141414", "#171717", "#1874CD", "#191970", "#1A1A1A", "#1C1C1C", "#1C86EE", "#1E1E1E", "#1E90FF", "#1F1F1F", "#20B2AA", "#212121", "#228B22", "#242424", "#262626", "#27408B", "#282828", "#292421", "#292929", "#2B2B2B", "#2E2E2E", "#2E8B57", "#2F4F4F", "#303030", "#308014", "#32CD32", "#333333", "#33A1C9", "#363636", "#36648B", "#383838", "#388E8E", "#3A5FCD", "#3B3B3B", "#3CB371", "#3D3D3D", "#3D59AB", "#3D9140", "#404040", "#40E0D0", "#4169E1", "#424242", "#436EEE", "#43CD80", "#454545", "#458B00", "#458B74", "#4682B4", "#473C8B", "#474747", "#483D8B", "#4876FF", "#48D1CC", "#4A4A4A", "#4A708B", "#4B0082", "#4D4D4D", "#4EEE94", "#4F4F4F", "#4F94CD", "#515151", "#525252", "#528B8B", "#53868B", "#545454", "#548B54", "#54FF9F", "#551A8B", "#555555", "#556B2F", "#575757", "#595959", "#5B5B5B", "#5C5C5C", "#5CACEE", "#5D478B", "#5E2612", "#5E5E5E", "#5F9EA0", "#607B8B", "#616161", "#636363", "#63B8FF", "#6495ED", "#666666", "#668B8B", "#66CD00", "#66CDAA", "#68228B", "#68838B", "#6959CD", "#696969", "#696969", "#698B22", "#698B69", "#6A5ACD", "#6B6B6B", "#6B8E23", "#6C7B8B", "#6CA6CD", "#6E6E6E", "#6E7B8B", "#6E8B3D", "#707070", "#708090", "#7171C6", "#71C671", "#737373", "#757575", "#76EE00", "#76EEC6", "#778899", "#787878", "#79CDCD", "#7A378B", "#7A67EE", "#7A7A7A", "#7A8B8B", "#7AC5CD", "#7B68EE", "#7CCD7C", "#7CFC00", "#7D26CD", "#7D7D7D", "#7D9EC0", "#7EC0EE", "#7F7F7F", "#7FFF00", "#7FFFD4", "#800000", "#800080", "#808000", "#808069", "#808080", "#808A87", "#828282", "#836FFF", "#838B83", "#838B8B", "#8470FF", "#848484", "#858585", "#872657", "#878787", "#87CEEB", "#87CEFA", "#87CEFF", "#8968CD", "#8A2BE2", "#8A3324", "#8A360F", "#8A8A8A", "#8B0000", "#8B008B", "#8B0A50", "#8B1A1A", "#8B1C62", "#8B2252", "#8B2323", "#8B2500", "#8B3626", "#8B3A3A", "#8B3A62", "#8B3E2F", "#8B4500", "#8B4513", "#8B4726", "#8B475D", "#8B4789", "#8B4C39", "#8B5742", "#8B5A00", "#8B5A2B", "#8B5F65", "#8B636C", "#8B6508", "#8B668B", "#8B6914", "#8B6969", "#8B7355", "#8B7500", "#8B7765", "#8B795E", "#8B7B8B", "#8B7D6B", "#8B7D7B", "#8B7E66", "#8B814C", "#8B8378", "#8B8386", "#8B864E", "#8B8682", "#8B8878", "#8B8970", "#8B8989", "#8B8B00", "#8B8B7A", "#8B8B83", "#8C8C8C", "#8DB6CD", "#8DEEEE", "#8E388E", "#8E8E38", "#8E8E8E", "#8EE5EE", "#8F8F8F", "#8FBC8F", "#90EE90", "#912CEE", "#919191", "#9370DB", "#9400D3", "#949494", "#969696", "#96CDCD", "#97FFFF", "#98F5FF", "#98FB98", "#9932CC", "#999999", "#9A32CD", "#9AC0CD", "#9ACD32", "#9AFF9A", "#9B30FF", "#9BCD9B", "#9C661F", "#9C9C9C", "#9E9E9E", "#9F79EE", "#9FB6CD", "#A0522D", "#A1A1A1", "#A2B5CD", "#A2CD5A", "#A3A3A3", "#A4D3EE", "#A52A2A", "#A6A6A6", "#A8A8A8", "#A9A9A9", "#AAAAAA", "#AB82FF", "#ABABAB", "#ADADAD", "#ADD8E6", "#ADFF2F", "#AEEEEE", "#B0171F", "#B0B0B0", "#B0C4DE", "#B0E0E6", "#B0E2FF", "#B22222", "#B23AEE", "#B2DFEE", "#B3B3B3", "#B3EE3A", "#B452CD", "#B4CDCD", "#B4EEB4", "#B5B5B5", "#B7B7B7", "#B8860B", "#B8B8B8", "#B9D3EE", "#BA55D3", "#BABABA", "#BBFFFF", "#BC8F8F", "#BCD2EE", "#BCEE68", "#BDB76B", "#BDBDBD", "#BDFCC9", "#BF3EFF", "#BFBFBF", "#BFEFFF", "#C0C0C0", "#C0FF3E", "#C1C1C1", "#C1CDC1", "#C1CDCD", "#C1FFC1", "#C2C2C2", "#C4C4C4", "#C5C1AA", "#C67171", "#C6E2FF", "#C71585", "#C76114", "#C7C7C7", "#C9C9C9", "#CAE1FF", "#CAFF70", "#CCCCCC", "#CD0000", "#CD00CD", "#CD1076", "#CD2626", "#CD2990", "#CD3278", "#CD3333", "#CD3700", "#CD4F39", "#CD5555", "#CD5B45", "#CD5C5C", "#CD6090", "#CD6600", "#CD661D", "#CD6839", "#CD6889", "#CD69C9", "#CD7054", "#CD8162", "#CD8500", "#CD853F", "#CD8C95", "#CD919E", "#CD950C", "#CD96CD", "#CD9B1D", "#CD9B9B", "#CDAA7D", "#CDAD00", "#CDAF95", "#CDB38B", "#CDB5CD", "#CDB79E", "#CDB7B5", "#CDBA96", "#CDBE70", "#CDC0B0", "#CDC1C5", "#CDC5BF", "#CDC673", "#CDC8B1", "#CDC9A5", "#CDC9C9", "#CDCD00", "#CDCDB4", "#CDCDC1", "#CFCFCF", "#D02090", "#D15FEE", "#D1D1D1", "#D1EEEE", "#D2691E", "#D2B48C", "#D3D3D3", "#D4D4D4", "#D6D6D6", "#D8BFD8", "#D9D9D9", "#DA70D6", "#DAA520", "#DB7093", "#DBDBDB", "#DC143C", "#DCDCDC", "#DDA0DD", "#DEB887", "#DEDEDE", "#E066FF", "#E0E0E0", "#E0EEE0", "#E0EEEE", "#E0FFFF", "#E3A869", "#E3CF57", "#E3E3E3", "#E5E5E5", "#E6E6FA", "#E8E8E8", "#E9967A", "#EAEAEA", "#EBEBEB", "#ED9121", "#EDEDED", "#EE0000", "#EE00EE", "#EE1289", "#EE2C2C", "#EE30A7", "#EE3A8C", "#EE3B3B", "#EE4000", "#EE5C42", "#EE6363", "#EE6A50", "#EE6AA7", "#EE7600", "#EE7621", "#EE7942", "#EE799F", "#EE7AE9", "#EE8262", "#EE82EE", "#EE9572", "#EE9A00", "#EE9A49", "#EEA2AD", "#EEA9B8", "#EEAD0E", "#EEAEEE", "#EEB422", "#EEB4B4", "#EEC591", "#EEC900", "#EECBAD", "#EECFA1", "#EED2EE", "#EED5B7", "#EED5D2", "#EED8AE", "#EEDC82", "#EEDFCC", "#EEE0E5", "#EEE5DE", "#EEE685", "#EEE8AA", "#EEE8CD", "#EEE9BF", "#EEE9E9", "#EEEE00", "#EEEED1", "#EEEEE0", "#F08080", "#F0E68C", "#F0F0F0", "#F0F8FF", "#F0FFF0", "#F0FFFF", "#F2F2F2", "#F4A460", "#F4F4F4", "#F5DEB3", "#F5F5DC", "#F5F5F5", "#F5F5F5", "#F5FFFA", "#F7F7F7", "#F8F8FF", "#FA8072", "#FAEBD7", "#FAF0E6", "#FAFAD2", "#FAFAFA", "#FCE6C9", "#FCFCFC", "#FDF5E6", "#FF0000", "#FF00FF", "#FF1493", "#FF3030", "#FF34B3", "#FF3E96", "#FF4040", "#FF4500", "#FF6103", "#FF6347", "#FF69B4", "#FF6A6A", "#FF6EB4", "#FF7256", "#FF7D40", "#FF7F00", "#FF7F24", "#FF7F50", "#FF8000", "#FF8247", "#FF82AB", "#FF83FA", "#FF8C00", "#FF8C69", "#FF9912", "#FFA07A", "#FFA500", "#FFA54F", "#FFAEB9", "#FFB5C5", "#FFB6C1", "#FFB90F", "#FFBBFF", "#FFC0CB", "#FFC125", "#FFC1C1", "#FFD39B", "#FFD700", "#FFDAB9", "#FFDEAD", "#FFE1FF", "#FFE4B5", "#FFE4C4", "#FFE4E1", "#FFE7BA", "#FFEBCD", "#FFEC8B", "#FFEFD5", "#FFEFDB", "#FFF0F5", "#FFF5EE", "#FFF68F", "#FFF8DC", "#FFFACD", "#FFFAF0", "#FFFAFA", "#FFFF00", "#FFFFE0", "#FFFFF0", "#FFFFFF"})
        Me.DualBackColor_CB.Location = New System.Drawing.Point(130, 178)
        Me.DualBackColor_CB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DualBackColor_CB.Name = "DualBackColor_CB"
        Me.DualBackColor_CB.Size = New System.Drawing.Size(96, 21)
        Me.DualBackColor_CB.TabIndex = 511
        Me.DualBackColor_CB.Text = "#F5F5F5"
        '
        'BOLDITEM_CheckBox
        '
        Me.BOLDITEM_CheckBox.AutoSize = True
        Me.BOLDITEM_CheckBox.Location = New System.Drawing.Point(301, 129)
        Me.BOLDITEM_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.BOLDITEM_CheckBox.Name = "BOLDITEM_CheckBox"
        Me.BOLDITEM_CheckBox.Size = New System.Drawing.Size(136, 20)
        Me.BOLDITEM_CheckBox.TabIndex = 492
        Me.BOLDITEM_CheckBox.Text = "BOLDITEM_CheckBox"
        Me.BOLDITEM_CheckBox.UseVisualStyleBackColor = True
        '
        'Lang_ComboBox1
        '
        Me.Lang_ComboBox1.Location = New System.Drawing.Point(301, 155)
        Me.Lang_ComboBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.Lang_ComboBox1.Name = "Lang_ComboBox1"
        Me.Lang_ComboBox1.Size = New System.Drawing.Size(132, 22)
        Me.Lang_ComboBox1.TabIndex = 496
        Me.Lang_ComboBox1.Text = "Lang_ComboBox1"
        '
        'DualColorRow_CheckBox
        '
        Me.DualColorRow_CheckBox.AutoSize = True
        Me.DualColorRow_CheckBox.Checked = True
        Me.DualColorRow_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DualColorRow_CheckBox.Location = New System.Drawing.Point(21, 179)
        Me.DualColorRow_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DualColorRow_CheckBox.Name = "DualColorRow_CheckBox"
        Me.DualColorRow_CheckBox.Size = New System.Drawing.Size(102, 20)
        Me.DualColorRow_CheckBox.TabIndex = 510
        Me.DualColorRow_CheckBox.TabStop = False
        Me.DualColorRow_CheckBox.Tag = ""
        Me.DualColorRow_CheckBox.Text = "Dual Color Row"
        Me.DualColorRow_CheckBox.UseVisualStyleBackColor = True
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.Set_Document_Type_CB)
        Me.TabPage19.Controls.Add(Me.Label5)
        Me.TabPage19.Controls.Add(Me.B2C_QR_Details)
        Me.TabPage19.Controls.Add(Me.Label497)
        Me.TabPage19.Controls.Add(Me.GSP_TaxNA_NE_None_CBx)
        Me.TabPage19.Controls.Add(Me.Label488)
        Me.TabPage19.Controls.Add(Me.EinvoiceforCheckBox)
        Me.TabPage19.Controls.Add(Me.Enable_OpenMa_TB)
        Me.TabPage19.Controls.Add(Me.Panel_GST_Inv)
        Me.TabPage19.Location = New System.Drawing.Point(4, 25)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(986, 713)
        Me.TabPage19.TabIndex = 3
        Me.TabPage19.Text = "E-Invoice  /  Eway Bill"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'Set_Document_Type_CB
        '
        Me.Set_Document_Type_CB.FormattingEnabled = True
        Me.Set_Document_Type_CB.Items.AddRange(New Object() {"INV", "CRN", "DBN", "OTHER", "DELIVERY CHALLAN"})
        Me.Set_Document_Type_CB.Location = New System.Drawing.Point(661, 169)
        Me.Set_Document_Type_CB.Name = "Set_Document_Type_CB"
        Me.Set_Document_Type_CB.Size = New System.Drawing.Size(121, 24)
        Me.Set_Document_Type_CB.TabIndex = 504
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(565, 176)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 15)
        Me.Label5.TabIndex = 492
        Me.Label5.Text = "Document Type"
        '
        'B2C_QR_Details
        '
        Me.B2C_QR_Details.Controls.Add(Me.B2C_Sub_RTB)
        Me.B2C_QR_Details.Controls.Add(Me.B2C_Main_RTB)
        Me.B2C_QR_Details.Controls.Add(Me.QrCode_B2cs)
        Me.B2C_QR_Details.Location = New System.Drawing.Point(936, 72)
        Me.B2C_QR_Details.Name = "B2C_QR_Details"
        Me.B2C_QR_Details.Size = New System.Drawing.Size(324, 313)
        Me.B2C_QR_Details.TabIndex = 486
        Me.B2C_QR_Details.TabStop = False
        Me.B2C_QR_Details.Text = "B2C_QR_Details"
        '
        'B2C_Sub_RTB
        '
        Me.B2C_Sub_RTB.Location = New System.Drawing.Point(18, 183)
        Me.B2C_Sub_RTB.Name = "B2C_Sub_RTB"
        Me.B2C_Sub_RTB.Size = New System.Drawing.Size(243, 132)
        Me.B2C_Sub_RTB.TabIndex = 70
        Me.B2C_Sub_RTB.Text = resources.GetString("B2C_Sub_RTB.Text")
        '
        'B2C_Main_RTB
        '
        Me.B2C_Main_RTB.Location = New System.Drawing.Point(162, 21)
        Me.B2C_Main_RTB.Name = "B2C_Main_RTB"
        Me.B2C_Main_RTB.Size = New System.Drawing.Size(243, 132)
        Me.B2C_Main_RTB.TabIndex = 69
        Me.B2C_Main_RTB.Text = resources.GetString("B2C_Main_RTB.Text")
        '
        'QrCode_B2cs
        '
        Me.QrCode_B2cs.BackColor = System.Drawing.Color.White
        Me.QrCode_B2cs.Location = New System.Drawing.Point(14, 22)
        Me.QrCode_B2cs.Name = "QrCode_B2cs"
        Me.QrCode_B2cs.Size = New System.Drawing.Size(115, 115)
        Me.QrCode_B2cs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.QrCode_B2cs.TabIndex = 68
        Me.QrCode_B2cs.TabStop = False
        '
        'Label497
        '
        Me.Label497.AutoSize = True
        Me.Label497.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label497.ForeColor = System.Drawing.Color.Black
        Me.Label497.Location = New System.Drawing.Point(558, 57)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(120, 15)
        Me.Label497.TabIndex = 487
        Me.Label497.Text = "Eway Bill Tax Setting"
        '
        'GSP_TaxNA_NE_None_CBx
        '
        Me.GSP_TaxNA_NE_None_CBx.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GSP_TaxNA_NE_None_CBx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GSP_TaxNA_NE_None_CBx.FormattingEnabled = True
        Me.GSP_TaxNA_NE_None_CBx.Items.AddRange(New Object() {"None", "NA-Not Applicable", "NE", "Zero Tax"})
        Me.GSP_TaxNA_NE_None_CBx.Location = New System.Drawing.Point(560, 82)
        Me.GSP_TaxNA_NE_None_CBx.Name = "GSP_TaxNA_NE_None_CBx"
        Me.GSP_TaxNA_NE_None_CBx.Size = New System.Drawing.Size(92, 23)
        Me.GSP_TaxNA_NE_None_CBx.TabIndex = 485
        Me.GSP_TaxNA_NE_None_CBx.Text = "None"
        Me.ToolTip_ALL.SetToolTip(Me.GSP_TaxNA_NE_None_CBx, "None")
        '
        'Label488
        '
        Me.Label488.AutoSize = True
        Me.Label488.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label488.ForeColor = System.Drawing.Color.Black
        Me.Label488.Location = New System.Drawing.Point(559, 24)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(77, 15)
        Me.Label488.TabIndex = 484
        Me.Label488.Text = "Enable PWD"
        '
        'EinvoiceforCheckBox
        '
        Me.EinvoiceforCheckBox.AutoSize = True
        Me.EinvoiceforCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EinvoiceforCheckBox.ForeColor = System.Drawing.Color.Black
        Me.EinvoiceforCheckBox.Location = New System.Drawing.Point(562, 116)
        Me.EinvoiceforCheckBox.Name = "EinvoiceforCheckBox"
        Me.EinvoiceforCheckBox.Size = New System.Drawing.Size(188, 17)
        Me.EinvoiceforCheckBox.TabIndex = 490
        Me.EinvoiceforCheckBox.Text = "Save &&  Generate  E-Invoice"
        Me.ToolTip_ALL.SetToolTip(Me.EinvoiceforCheckBox, "Enable GST E-Invoice.")
        Me.EinvoiceforCheckBox.UseVisualStyleBackColor = True
        '
        'Enable_OpenMa_TB
        '
        Me.Enable_OpenMa_TB.BackColor = System.Drawing.Color.Lime
        Me.Enable_OpenMa_TB.Location = New System.Drawing.Point(643, 22)
        Me.Enable_OpenMa_TB.Name = "Enable_OpenMa_TB"
        Me.Enable_OpenMa_TB.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Enable_OpenMa_TB.Size = New System.Drawing.Size(233, 22)
        Me.Enable_OpenMa_TB.TabIndex = 483
        '
        'Panel_GST_Inv
        '
        Me.Panel_GST_Inv.Controls.Add(Me.DeleteLast_Transaction)
        Me.Panel_GST_Inv.Controls.Add(Me.Field_for_Einvoice_RTB)
        Me.Panel_GST_Inv.Controls.Add(Me.Label502)
        Me.Panel_GST_Inv.Controls.Add(Me.Buyer_GST_No)
        Me.Panel_GST_Inv.Controls.Add(Me.Label500)
        Me.Panel_GST_Inv.Controls.Add(Me.UPID_TB)
        Me.Panel_GST_Inv.Controls.Add(Me.Label501)
        Me.Panel_GST_Inv.Controls.Add(Me.GSP_EmailID_TB)
        Me.Panel_GST_Inv.Controls.Add(Me.Label480)
        Me.Panel_GST_Inv.Controls.Add(Me.Main_DF_IRNNo_CBx)
        Me.Panel_GST_Inv.Controls.Add(Me.Label479)
        Me.Panel_GST_Inv.Controls.Add(Me.Main_DF_EBDt_CBx)
        Me.Panel_GST_Inv.Controls.Add(Me.Label478)
        Me.Panel_GST_Inv.Controls.Add(Me.Main_DF_EBNo_CBx)
        Me.Panel_GST_Inv.Controls.Add(Me.Label477)
        Me.Panel_GST_Inv.Controls.Add(Me.GSP_Production_Enable_Cbx)
        Me.Panel_GST_Inv.Controls.Add(Me.GST_DC_EWay_Bill)
        Me.Panel_GST_Inv.Controls.Add(Me.GST_E_Invoice_CB)
        Me.Panel_GST_Inv.Enabled = False
        Me.Panel_GST_Inv.Location = New System.Drawing.Point(18, 12)
        Me.Panel_GST_Inv.Name = "Panel_GST_Inv"
        Me.Panel_GST_Inv.Size = New System.Drawing.Size(488, 377)
        Me.Panel_GST_Inv.TabIndex = 479
        '
        'DeleteLast_Transaction
        '
        Me.DeleteLast_Transaction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteLast_Transaction.Location = New System.Drawing.Point(284, 328)
        Me.DeleteLast_Transaction.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DeleteLast_Transaction.Name = "DeleteLast_Transaction"
        Me.DeleteLast_Transaction.Size = New System.Drawing.Size(106, 36)
        Me.DeleteLast_Transaction.TabIndex = 490
        Me.DeleteLast_Transaction.Tag = "New"
        Me.DeleteLast_Transaction.Text = "Dele"
        Me.DeleteLast_Transaction.UseVisualStyleBackColor = True
        '
        'Field_for_Einvoice_RTB
        '
        Me.Field_for_Einvoice_RTB.Location = New System.Drawing.Point(304, 54)
        Me.Field_for_Einvoice_RTB.MaxLength = 220
        Me.Field_for_Einvoice_RTB.Multiline = True
        Me.Field_for_Einvoice_RTB.Name = "Field_for_Einvoice_RTB"
        Me.Field_for_Einvoice_RTB.Size = New System.Drawing.Size(159, 165)
        Me.Field_for_Einvoice_RTB.TabIndex = 489
        '
        'Label502
        '
        Me.Label502.AutoSize = True
        Me.Label502.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label502.Location = New System.Drawing.Point(229, 56)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(52, 16)
        Me.Label502.TabIndex = 488
        Me.Label502.Text = "Item Field"
        '
        'Buyer_GST_No
        '
        Me.Buyer_GST_No.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Buyer_GST_No.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buyer_GST_No.Location = New System.Drawing.Point(312, 14)
        Me.Buyer_GST_No.Name = "Buyer_GST_No"
        Me.Buyer_GST_No.ReadOnly = True
        Me.Buyer_GST_No.Size = New System.Drawing.Size(157, 22)
        Me.Buyer_GST_No.TabIndex = 484
        '
        'Label500
        '
        Me.Label500.AutoSize = True
        Me.Label500.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label500.Location = New System.Drawing.Point(224, 17)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(81, 16)
        Me.Label500.TabIndex = 485
        Me.Label500.Text = "BuyerGST No.:"
        '
        'UPID_TB
        '
        Me.UPID_TB.BackColor = System.Drawing.Color.Lime
        Me.UPID_TB.Location = New System.Drawing.Point(136, 266)
        Me.UPID_TB.Name = "UPID_TB"
        Me.UPID_TB.Size = New System.Drawing.Size(314, 22)
        Me.UPID_TB.TabIndex = 479
        '
        'Label501
        '
        Me.Label501.AutoSize = True
        Me.Label501.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label501.ForeColor = System.Drawing.Color.Black
        Me.Label501.Location = New System.Drawing.Point(33, 270)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(36, 15)
        Me.Label501.TabIndex = 478
        Me.Label501.Text = "UPID"
        '
        'GSP_EmailID_TB
        '
        Me.GSP_EmailID_TB.BackColor = System.Drawing.Color.Lime
        Me.GSP_EmailID_TB.Location = New System.Drawing.Point(134, 223)
        Me.GSP_EmailID_TB.Name = "GSP_EmailID_TB"
        Me.GSP_EmailID_TB.Size = New System.Drawing.Size(314, 22)
        Me.GSP_EmailID_TB.TabIndex = 477
        '
        'Label480
        '
        Me.Label480.AutoSize = True
        Me.Label480.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label480.ForeColor = System.Drawing.Color.Black
        Me.Label480.Location = New System.Drawing.Point(31, 227)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(54, 15)
        Me.Label480.TabIndex = 476
        Me.Label480.Text = "Email ID"
        '
        'Main_DF_IRNNo_CBx
        '
        Me.Main_DF_IRNNo_CBx.BackColor = System.Drawing.Color.Lime
        Me.Main_DF_IRNNo_CBx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Main_DF_IRNNo_CBx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Main_DF_IRNNo_CBx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_DF_IRNNo_CBx.FormattingEnabled = True
        Me.Main_DF_IRNNo_CBx.Items.AddRange(New Object() {"Paymentterms", "Modeoftransport", "Remarks", "", "OTNo_1", "Otdate_1", "OTNo_2", "Otdate_2", "OTNo_3", "Otdate_3", "OTNo_4", "Otdate_4", "OTNo_5", "Otdate_5", "Note01", "Note02", "Note03", "Note04", "Note05", "Note06", "Note07", "Note08", "Note09", "Note10"})
        Me.Main_DF_IRNNo_CBx.Location = New System.Drawing.Point(136, 190)
        Me.Main_DF_IRNNo_CBx.Name = "Main_DF_IRNNo_CBx"
        Me.Main_DF_IRNNo_CBx.Size = New System.Drawing.Size(151, 20)
        Me.Main_DF_IRNNo_CBx.TabIndex = 474
        '
        'Label479
        '
        Me.Label479.AutoSize = True
        Me.Label479.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label479.ForeColor = System.Drawing.Color.Black
        Me.Label479.Location = New System.Drawing.Point(24, 191)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(47, 15)
        Me.Label479.TabIndex = 473
        Me.Label479.Text = "IRN No"
        '
        'Main_DF_EBDt_CBx
        '
        Me.Main_DF_EBDt_CBx.BackColor = System.Drawing.Color.Lime
        Me.Main_DF_EBDt_CBx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Main_DF_EBDt_CBx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Main_DF_EBDt_CBx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_DF_EBDt_CBx.FormattingEnabled = True
        Me.Main_DF_EBDt_CBx.Items.AddRange(New Object() {"Paymentterms", "Modeoftransport", "Remarks", "OTNo_1", "Otdate_1", "", "OTNo_2", "Otdate_2", "OTNo_3", "Otdate_3", "OTNo_4", "Otdate_4", "OTNo_5", "Otdate_5", "Note01", "Note02", "Note03", "Note04", "Note05", "Note06", "Note07", "Note08", "Note09", "Note10"})
        Me.Main_DF_EBDt_CBx.Location = New System.Drawing.Point(134, 154)
        Me.Main_DF_EBDt_CBx.Name = "Main_DF_EBDt_CBx"
        Me.Main_DF_EBDt_CBx.Size = New System.Drawing.Size(151, 20)
        Me.Main_DF_EBDt_CBx.TabIndex = 472
        '
        'Label478
        '
        Me.Label478.AutoSize = True
        Me.Label478.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label478.ForeColor = System.Drawing.Color.Black
        Me.Label478.Location = New System.Drawing.Point(22, 155)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(92, 15)
        Me.Label478.TabIndex = 471
        Me.Label478.Text = "Eway Bill Dated"
        '
        'Main_DF_EBNo_CBx
        '
        Me.Main_DF_EBNo_CBx.BackColor = System.Drawing.Color.Lime
        Me.Main_DF_EBNo_CBx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Main_DF_EBNo_CBx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Main_DF_EBNo_CBx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_DF_EBNo_CBx.FormattingEnabled = True
        Me.Main_DF_EBNo_CBx.Items.AddRange(New Object() {"Paymentterms", "Modeoftransport", "Remarks", "", "OTNo_1", "Otdate_1", "OTNo_2", "Otdate_2", "OTNo_3", "Otdate_3", "OTNo_4", "Otdate_4", "OTNo_5", "Otdate_5", "Note01", "Note02", "Note03", "Note04", "Note05", "Note06", "Note07", "Note08", "Note09", "Note10"})
        Me.Main_DF_EBNo_CBx.Location = New System.Drawing.Point(134, 127)
        Me.Main_DF_EBNo_CBx.Name = "Main_DF_EBNo_CBx"
        Me.Main_DF_EBNo_CBx.Size = New System.Drawing.Size(151, 20)
        Me.Main_DF_EBNo_CBx.TabIndex = 470
        '
        'Label477
        '
        Me.Label477.AutoSize = True
        Me.Label477.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label477.ForeColor = System.Drawing.Color.Black
        Me.Label477.Location = New System.Drawing.Point(22, 128)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(75, 15)
        Me.Label477.TabIndex = 469
        Me.Label477.Text = "Eway Bill No"
        '
        'GSP_Production_Enable_Cbx
        '
        Me.GSP_Production_Enable_Cbx.AutoSize = True
        Me.GSP_Production_Enable_Cbx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GSP_Production_Enable_Cbx.ForeColor = System.Drawing.Color.Black
        Me.GSP_Production_Enable_Cbx.Location = New System.Drawing.Point(23, 82)
        Me.GSP_Production_Enable_Cbx.Name = "GSP_Production_Enable_Cbx"
        Me.GSP_Production_Enable_Cbx.Size = New System.Drawing.Size(167, 17)
        Me.GSP_Production_Enable_Cbx.TabIndex = 468
        Me.GSP_Production_Enable_Cbx.Text = "GSP - Production Enable"
        Me.ToolTip_ALL.SetToolTip(Me.GSP_Production_Enable_Cbx, "Enable GST Production")
        Me.GSP_Production_Enable_Cbx.UseVisualStyleBackColor = True
        '
        'GST_DC_EWay_Bill
        '
        Me.GST_DC_EWay_Bill.AutoSize = True
        Me.GST_DC_EWay_Bill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GST_DC_EWay_Bill.ForeColor = System.Drawing.Color.Black
        Me.GST_DC_EWay_Bill.Location = New System.Drawing.Point(22, 12)
        Me.GST_DC_EWay_Bill.Name = "GST_DC_EWay_Bill"
        Me.GST_DC_EWay_Bill.Size = New System.Drawing.Size(130, 17)
        Me.GST_DC_EWay_Bill.TabIndex = 467
        Me.GST_DC_EWay_Bill.Text = "GST DC EWay Bill"
        Me.ToolTip_ALL.SetToolTip(Me.GST_DC_EWay_Bill, "Enable GST DC EWay Billl")
        Me.GST_DC_EWay_Bill.UseVisualStyleBackColor = True
        '
        'GST_E_Invoice_CB
        '
        Me.GST_E_Invoice_CB.AutoSize = True
        Me.GST_E_Invoice_CB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GST_E_Invoice_CB.ForeColor = System.Drawing.Color.Black
        Me.GST_E_Invoice_CB.Location = New System.Drawing.Point(22, 43)
        Me.GST_E_Invoice_CB.Name = "GST_E_Invoice_CB"
        Me.GST_E_Invoice_CB.Size = New System.Drawing.Size(109, 17)
        Me.GST_E_Invoice_CB.TabIndex = 466
        Me.GST_E_Invoice_CB.Text = "GST E-Invoice"
        Me.ToolTip_ALL.SetToolTip(Me.GST_E_Invoice_CB, "Enable GST E-Invoice.")
        Me.GST_E_Invoice_CB.UseVisualStyleBackColor = True
        '
        'Setting_Tax_TabPage
        '
        Me.Setting_Tax_TabPage.Controls.Add(Me.TaxcSettingGroupBox2)
        Me.Setting_Tax_TabPage.Controls.Add(Me.Tax_Transaction_CB)
        Me.Setting_Tax_TabPage.Location = New System.Drawing.Point(4, 25)
        Me.Setting_Tax_TabPage.Name = "Setting_Tax_TabPage"
        Me.Setting_Tax_TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Setting_Tax_TabPage.Size = New System.Drawing.Size(1496, 807)
        Me.Setting_Tax_TabPage.TabIndex = 3
        Me.Setting_Tax_TabPage.Text = "Tax Setup"
        Me.Setting_Tax_TabPage.UseVisualStyleBackColor = True
        '
        'TaxcSettingGroupBox2
        '
        Me.TaxcSettingGroupBox2.BackColor = System.Drawing.Color.MistyRose
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TaxLabel_Change)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TempDataGridView1)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Label56)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Label62)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Label66)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Label67)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer07)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer06)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax07Percent)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax06Percent)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TaxName_07)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax07_Priority)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax07CB)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax07_Variable)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax07ComboBox)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TaxName_06)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax06_Priority)
    End Sub

End Class
