Partial Class eInvoice
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Total_help_CB_043.Text = "IGST"
        Me.Total_help_CB_043.UseVisualStyleBackColor = True
        '
        'Total_help_CB_042
        '
        Me.Total_help_CB_042.AutoSize = True
        Me.Total_help_CB_042.Checked = True
        Me.Total_help_CB_042.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_042.Location = New System.Drawing.Point(11, 305)
        Me.Total_help_CB_042.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_042.Name = "Total_help_CB_042"
        Me.Total_help_CB_042.Size = New System.Drawing.Size(55, 20)
        Me.Total_help_CB_042.TabIndex = 555
        Me.Total_help_CB_042.Text = "SGST"
        Me.Total_help_CB_042.UseVisualStyleBackColor = True
        '
        'Total_help_CB_041
        '
        Me.Total_help_CB_041.AutoSize = True
        Me.Total_help_CB_041.Checked = True
        Me.Total_help_CB_041.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_041.Location = New System.Drawing.Point(11, 279)
        Me.Total_help_CB_041.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_041.Name = "Total_help_CB_041"
        Me.Total_help_CB_041.Size = New System.Drawing.Size(56, 20)
        Me.Total_help_CB_041.TabIndex = 554
        Me.Total_help_CB_041.Text = "CGST"
        Me.Total_help_CB_041.UseVisualStyleBackColor = True
        '
        'Total_help_TB_022
        '
        Me.Total_help_TB_022.Location = New System.Drawing.Point(239, 58)
        Me.Total_help_TB_022.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_022.Name = "Total_help_TB_022"
        Me.Total_help_TB_022.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_022.TabIndex = 553
        Me.Total_help_TB_022.Tag = "Total_Discount"
        '
        'Total_help_CB_022
        '
        Me.Total_help_CB_022.AutoSize = True
        Me.Total_help_CB_022.Checked = True
        Me.Total_help_CB_022.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_022.Location = New System.Drawing.Point(11, 61)
        Me.Total_help_CB_022.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_022.Name = "Total_help_CB_022"
        Me.Total_help_CB_022.Size = New System.Drawing.Size(96, 20)
        Me.Total_help_CB_022.TabIndex = 552
        Me.Total_help_CB_022.Text = "LESS Discount"
        Me.Total_help_CB_022.UseVisualStyleBackColor = True
        '
        'Total_help_TB_01
        '
        Me.Total_help_TB_01.Location = New System.Drawing.Point(239, 32)
        Me.Total_help_TB_01.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_01.Name = "Total_help_TB_01"
        Me.Total_help_TB_01.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_01.TabIndex = 551
        Me.Total_help_TB_01.Tag = "Total_Sub"
        '
        'Total_help_CB_01
        '
        Me.Total_help_CB_01.AutoSize = True
        Me.Total_help_CB_01.Checked = True
        Me.Total_help_CB_01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_01.Location = New System.Drawing.Point(11, 35)
        Me.Total_help_CB_01.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_01.Name = "Total_help_CB_01"
        Me.Total_help_CB_01.Size = New System.Drawing.Size(87, 20)
        Me.Total_help_CB_01.TabIndex = 550
        Me.Total_help_CB_01.Text = "Total Amount"
        Me.Total_help_CB_01.UseVisualStyleBackColor = True
        '
        'Total_help_TB_13
        '
        Me.Total_help_TB_13.Location = New System.Drawing.Point(705, 301)
        Me.Total_help_TB_13.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_13.Name = "Total_help_TB_13"
        Me.Total_help_TB_13.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_13.TabIndex = 549
        Me.Total_help_TB_13.Tag = "Add3"
        '
        'Total_help_CB_13
        '
        Me.Total_help_CB_13.AutoSize = True
        Me.Total_help_CB_13.Location = New System.Drawing.Point(480, 304)
        Me.Total_help_CB_13.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_13.Name = "Total_help_CB_13"
        Me.Total_help_CB_13.Size = New System.Drawing.Size(99, 20)
        Me.Total_help_CB_13.TabIndex = 548
        Me.Total_help_CB_13.Text = "LESS After Tax"
        Me.Total_help_CB_13.UseVisualStyleBackColor = True
        '
        'Total_help_TB_15
        '
        Me.Total_help_TB_15.Location = New System.Drawing.Point(705, 353)
        Me.Total_help_TB_15.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_15.Name = "Total_help_TB_15"
        Me.Total_help_TB_15.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_15.TabIndex = 547
        Me.Total_help_TB_15.Tag = "value_details_round_off_amount"
        '
        'Total_help_CB_15
        '
        Me.Total_help_CB_15.AutoSize = True
        Me.Total_help_CB_15.Checked = True
        Me.Total_help_CB_15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_15.Location = New System.Drawing.Point(480, 354)
        Me.Total_help_CB_15.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_15.Name = "Total_help_CB_15"
        Me.Total_help_CB_15.Size = New System.Drawing.Size(91, 20)
        Me.Total_help_CB_15.TabIndex = 546
        Me.Total_help_CB_15.Text = "Rounded(+/-)"
        Me.Total_help_CB_15.UseVisualStyleBackColor = True
        '
        'Total_help_TB_16
        '
        Me.Total_help_TB_16.Location = New System.Drawing.Point(705, 381)
        Me.Total_help_TB_16.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_16.Name = "Total_help_TB_16"
        Me.Total_help_TB_16.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_16.TabIndex = 545
        Me.Total_help_TB_16.Tag = "Net_Total"
        '
        'Total_help_TB_14
        '
        Me.Total_help_TB_14.Location = New System.Drawing.Point(705, 326)
        Me.Total_help_TB_14.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_14.Name = "Total_help_TB_14"
        Me.Total_help_TB_14.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_14.TabIndex = 544
        Me.Total_help_TB_14.Tag = "Add4"
        '
        'Total_help_TB_12
        '
        Me.Total_help_TB_12.Location = New System.Drawing.Point(705, 277)
        Me.Total_help_TB_12.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_12.Name = "Total_help_TB_12"
        Me.Total_help_TB_12.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_12.TabIndex = 543
        Me.Total_help_TB_12.Tag = "Add2"
        '
        'Total_help_TB_11
        '
        Me.Total_help_TB_11.Location = New System.Drawing.Point(705, 251)
        Me.Total_help_TB_11.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_11.Name = "Total_help_TB_11"
        Me.Total_help_TB_11.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_11.TabIndex = 542
        Me.Total_help_TB_11.Tag = "Add1"
        '
        'Total_help_TB_10
        '
        Me.Total_help_TB_10.Location = New System.Drawing.Point(705, 200)
        Me.Total_help_TB_10.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_10.Name = "Total_help_TB_10"
        Me.Total_help_TB_10.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_10.TabIndex = 541
        Me.Total_help_TB_10.Tag = "value_details_total_invoice_value_MA"
        '
        'Total_help_TB_09
        '
        Me.Total_help_TB_09.Enabled = False
        Me.Total_help_TB_09.Location = New System.Drawing.Point(709, 140)
        Me.Total_help_TB_09.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_09.Name = "Total_help_TB_09"
        Me.Total_help_TB_09.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_09.TabIndex = 540
        Me.Total_help_TB_09.Tag = "Tax5"
        '
        'Total_help_TB_08
        '
        Me.Total_help_TB_08.Enabled = False
        Me.Total_help_TB_08.Location = New System.Drawing.Point(709, 113)
        Me.Total_help_TB_08.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_08.Name = "Total_help_TB_08"
        Me.Total_help_TB_08.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_08.TabIndex = 539
        Me.Total_help_TB_08.Tag = "Tax4"
        '
        'Total_help_TB_07
        '
        Me.Total_help_TB_07.Enabled = False
        Me.Total_help_TB_07.Location = New System.Drawing.Point(709, 84)
        Me.Total_help_TB_07.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_07.Name = "Total_help_TB_07"
        Me.Total_help_TB_07.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_07.TabIndex = 538
        Me.Total_help_TB_07.Tag = "Tax3"
        '
        'Total_help_TB_06
        '
        Me.Total_help_TB_06.Enabled = False
        Me.Total_help_TB_06.Location = New System.Drawing.Point(709, 60)
        Me.Total_help_TB_06.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_06.Name = "Total_help_TB_06"
        Me.Total_help_TB_06.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_06.TabIndex = 537
        Me.Total_help_TB_06.Tag = "Tax2"
        '
        'Total_help_TB_05
        '
        Me.Total_help_TB_05.Enabled = False
        Me.Total_help_TB_05.Location = New System.Drawing.Point(709, 34)
        Me.Total_help_TB_05.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_05.Name = "Total_help_TB_05"
        Me.Total_help_TB_05.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_05.TabIndex = 536
        Me.Total_help_TB_05.Tag = "Tax1"
        '
        'Total_help_TB_04
        '
        Me.Total_help_TB_04.Location = New System.Drawing.Point(240, 245)
        Me.Total_help_TB_04.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_04.Name = "Total_help_TB_04"
        Me.Total_help_TB_04.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_04.TabIndex = 535
        Me.Total_help_TB_04.Tag = "value_details_total_assessable_value"
        '
        'Total_help_TB_03
        '
        Me.Total_help_TB_03.Enabled = False
        Me.Total_help_TB_03.Location = New System.Drawing.Point(239, 111)
        Me.Total_help_TB_03.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_03.Name = "Total_help_TB_03"
        Me.Total_help_TB_03.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_03.TabIndex = 534
        Me.Total_help_TB_03.Tag = "ABTax2"
        '
        'Total_help_TB_02
        '
        Me.Total_help_TB_02.Enabled = False
        Me.Total_help_TB_02.Location = New System.Drawing.Point(239, 84)
        Me.Total_help_TB_02.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_02.Name = "Total_help_TB_02"
        Me.Total_help_TB_02.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_02.TabIndex = 533
        Me.Total_help_TB_02.Tag = "ABTax1"
        '
        'Total_help_CB_16
        '
        Me.Total_help_CB_16.AutoSize = True
        Me.Total_help_CB_16.Checked = True
        Me.Total_help_CB_16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_16.Location = New System.Drawing.Point(478, 381)
        Me.Total_help_CB_16.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_16.Name = "Total_help_CB_16"
        Me.Total_help_CB_16.Size = New System.Drawing.Size(80, 20)
        Me.Total_help_CB_16.TabIndex = 532
        Me.Total_help_CB_16.Text = "Net Amount"
        Me.Total_help_CB_16.UseVisualStyleBackColor = True
        '
        'Total_help_CB_14
        '
        Me.Total_help_CB_14.AutoSize = True
        Me.Total_help_CB_14.Location = New System.Drawing.Point(480, 327)
        Me.Total_help_CB_14.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_14.Name = "Total_help_CB_14"
        Me.Total_help_CB_14.Size = New System.Drawing.Size(109, 20)
        Me.Total_help_CB_14.TabIndex = 531
        Me.Total_help_CB_14.Text = "LESS After Tax-2"
        Me.Total_help_CB_14.UseVisualStyleBackColor = True
        '
        'Total_help_CB_12
        '
        Me.Total_help_CB_12.AutoSize = True
        Me.Total_help_CB_12.Location = New System.Drawing.Point(480, 280)
        Me.Total_help_CB_12.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_12.Name = "Total_help_CB_12"
        Me.Total_help_CB_12.Size = New System.Drawing.Size(101, 20)
        Me.Total_help_CB_12.TabIndex = 530
        Me.Total_help_CB_12.Text = "Add After Tax-2"
        Me.Total_help_CB_12.UseVisualStyleBackColor = True
        '
        'Total_help_CB_11
        '
        Me.Total_help_CB_11.AutoSize = True
        Me.Total_help_CB_11.Location = New System.Drawing.Point(480, 254)
        Me.Total_help_CB_11.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_11.Name = "Total_help_CB_11"
        Me.Total_help_CB_11.Size = New System.Drawing.Size(91, 20)
        Me.Total_help_CB_11.TabIndex = 529
        Me.Total_help_CB_11.Text = "Add After Tax"
        Me.Total_help_CB_11.UseVisualStyleBackColor = True
        '
        'Total_help_CB_10
        '
        Me.Total_help_CB_10.AutoSize = True
        Me.Total_help_CB_10.Checked = True
        Me.Total_help_CB_10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_10.Location = New System.Drawing.Point(480, 203)
        Me.Total_help_CB_10.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_10.Name = "Total_help_CB_10"
        Me.Total_help_CB_10.Size = New System.Drawing.Size(92, 20)
        Me.Total_help_CB_10.TabIndex = 528
        Me.Total_help_CB_10.Text = "Gross Amount"
        Me.Total_help_CB_10.UseVisualStyleBackColor = True
        '
        'Total_help_CB_09
        '
        Me.Total_help_CB_09.AutoSize = True
        Me.Total_help_CB_09.Enabled = False
        Me.Total_help_CB_09.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Total_help_CB_09.Location = New System.Drawing.Point(481, 140)
        Me.Total_help_CB_09.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_09.Name = "Total_help_CB_09"
        Me.Total_help_CB_09.Size = New System.Drawing.Size(57, 20)
        Me.Total_help_CB_09.TabIndex = 527
        Me.Total_help_CB_09.Text = "TAX-5"
        Me.Total_help_CB_09.UseVisualStyleBackColor = True
        '
        'Total_help_CB_08
        '
        Me.Total_help_CB_08.AutoSize = True
        Me.Total_help_CB_08.Enabled = False
        Me.Total_help_CB_08.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Total_help_CB_08.Location = New System.Drawing.Point(481, 114)
        Me.Total_help_CB_08.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_08.Name = "Total_help_CB_08"
        Me.Total_help_CB_08.Size = New System.Drawing.Size(57, 20)
        Me.Total_help_CB_08.TabIndex = 526
        Me.Total_help_CB_08.Text = "TAX-4"
        Me.Total_help_CB_08.UseVisualStyleBackColor = True
        '
        'Total_help_CB_07
        '
        Me.Total_help_CB_07.AutoSize = True
        Me.Total_help_CB_07.Enabled = False
        Me.Total_help_CB_07.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Total_help_CB_07.Location = New System.Drawing.Point(481, 88)
        Me.Total_help_CB_07.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_07.Name = "Total_help_CB_07"
        Me.Total_help_CB_07.Size = New System.Drawing.Size(57, 20)
        Me.Total_help_CB_07.TabIndex = 525
        Me.Total_help_CB_07.Text = "TAX-3"
        Me.Total_help_CB_07.UseVisualStyleBackColor = True
        '
        'Total_help_CB_06
        '
        Me.Total_help_CB_06.AutoSize = True
        Me.Total_help_CB_06.Enabled = False
        Me.Total_help_CB_06.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Total_help_CB_06.Location = New System.Drawing.Point(481, 62)
        Me.Total_help_CB_06.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_06.Name = "Total_help_CB_06"
        Me.Total_help_CB_06.Size = New System.Drawing.Size(57, 20)
        Me.Total_help_CB_06.TabIndex = 524
        Me.Total_help_CB_06.Text = "TAX-2"
        Me.Total_help_CB_06.UseVisualStyleBackColor = True
        '
        'Total_help_CB_05
        '
        Me.Total_help_CB_05.AutoSize = True
        Me.Total_help_CB_05.Enabled = False
        Me.Total_help_CB_05.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Total_help_CB_05.Location = New System.Drawing.Point(481, 36)
        Me.Total_help_CB_05.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_05.Name = "Total_help_CB_05"
        Me.Total_help_CB_05.Size = New System.Drawing.Size(57, 20)
        Me.Total_help_CB_05.TabIndex = 523
        Me.Total_help_CB_05.Text = "TAX-1"
        Me.Total_help_CB_05.UseVisualStyleBackColor = True
        '
        'Total_help_CB_04
        '
        Me.Total_help_CB_04.AutoSize = True
        Me.Total_help_CB_04.Checked = True
        Me.Total_help_CB_04.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_04.Location = New System.Drawing.Point(12, 249)
        Me.Total_help_CB_04.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_04.Name = "Total_help_CB_04"
        Me.Total_help_CB_04.Size = New System.Drawing.Size(49, 20)
        Me.Total_help_CB_04.TabIndex = 522
        Me.Total_help_CB_04.Text = "Total"
        Me.Total_help_CB_04.UseVisualStyleBackColor = True
        '
        'Total_help_CB_03
        '
        Me.Total_help_CB_03.AutoSize = True
        Me.Total_help_CB_03.Enabled = False
        Me.Total_help_CB_03.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Total_help_CB_03.Location = New System.Drawing.Point(11, 113)
        Me.Total_help_CB_03.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_03.Name = "Total_help_CB_03"
        Me.Total_help_CB_03.Size = New System.Drawing.Size(106, 20)
        Me.Total_help_CB_03.TabIndex = 521
        Me.Total_help_CB_03.Text = "Add before Tax2"
        Me.Total_help_CB_03.UseVisualStyleBackColor = True
        '
        'Enable_Total_Help_CB
        '
        Me.Enable_Total_Help_CB.AutoSize = True
        Me.Enable_Total_Help_CB.Checked = True
        Me.Enable_Total_Help_CB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Enable_Total_Help_CB.Location = New System.Drawing.Point(92, 10)
        Me.Enable_Total_Help_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.Enable_Total_Help_CB.Name = "Enable_Total_Help_CB"
        Me.Enable_Total_Help_CB.Size = New System.Drawing.Size(82, 20)
        Me.Enable_Total_Help_CB.TabIndex = 436
        Me.Enable_Total_Help_CB.Text = "Show Total "
        Me.Enable_Total_Help_CB.UseVisualStyleBackColor = True
        '
        'Total_help_CB_02
        '
        Me.Total_help_CB_02.AutoSize = True
        Me.Total_help_CB_02.Enabled = False
        Me.Total_help_CB_02.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Total_help_CB_02.Location = New System.Drawing.Point(11, 87)
        Me.Total_help_CB_02.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_02.Name = "Total_help_CB_02"
        Me.Total_help_CB_02.Size = New System.Drawing.Size(100, 20)
        Me.Total_help_CB_02.TabIndex = 435
        Me.Total_help_CB_02.Text = "Add before Tax"
        Me.Total_help_CB_02.UseVisualStyleBackColor = True
        '
        'AutoSelectCB_Sel
        '
        Me.AutoSelectCB_Sel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoSelectCB_Sel.FormattingEnabled = True
        Me.AutoSelectCB_Sel.Location = New System.Drawing.Point(183, 226)
        Me.AutoSelectCB_Sel.Margin = New System.Windows.Forms.Padding(4)
        Me.AutoSelectCB_Sel.Name = "AutoSelectCB_Sel"
        Me.AutoSelectCB_Sel.Size = New System.Drawing.Size(208, 24)
        Me.AutoSelectCB_Sel.TabIndex = 482
        Me.AutoSelectCB_Sel.Text = "Int_Extra_1"
        '
        'AutoSelectCB
        '
        Me.AutoSelectCB.AutoSize = True
        Me.AutoSelectCB.Location = New System.Drawing.Point(37, 229)
        Me.AutoSelectCB.Margin = New System.Windows.Forms.Padding(4)
        Me.AutoSelectCB.Name = "AutoSelectCB"
        Me.AutoSelectCB.Size = New System.Drawing.Size(98, 20)
        Me.AutoSelectCB.TabIndex = 481
        Me.AutoSelectCB.Text = "Auto  Select Stk"
        Me.AutoSelectCB.UseVisualStyleBackColor = True
        '
        'Custom_Option22
        '
        Me.Custom_Option22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Custom_Option22.FormattingEnabled = True
        Me.Custom_Option22.Location = New System.Drawing.Point(372, 196)
        Me.Custom_Option22.Margin = New System.Windows.Forms.Padding(4)
        Me.Custom_Option22.Name = "Custom_Option22"
        Me.Custom_Option22.Size = New System.Drawing.Size(208, 24)
        Me.Custom_Option22.TabIndex = 478
        '
        'Custom_Option21
        '
        Me.Custom_Option21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Custom_Option21.FormattingEnabled = True
        Me.Custom_Option21.Location = New System.Drawing.Point(148, 196)
        Me.Custom_Option21.Margin = New System.Windows.Forms.Padding(4)
        Me.Custom_Option21.Name = "Custom_Option21"
        Me.Custom_Option21.Size = New System.Drawing.Size(208, 24)
        Me.Custom_Option21.TabIndex = 477
        '
        'De_MIt_Width
        '
        Me.De_MIt_Width.HeaderText = "Width"
        Me.De_MIt_Width.Name = "De_MIt_Width"
        '
        'WidthIncrease_Button
        '
        Me.WidthIncrease_Button.AutoEllipsis = True
        Me.WidthIncrease_Button.BackColor = System.Drawing.Color.Yellow
        Me.WidthIncrease_Button.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.WidthIncrease_Button.Location = New System.Drawing.Point(115, 7)
        Me.WidthIncrease_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.WidthIncrease_Button.Name = "WidthIncrease_Button"
        Me.WidthIncrease_Button.Size = New System.Drawing.Size(192, 27)
        Me.WidthIncrease_Button.TabIndex = 481
        Me.WidthIncrease_Button.Text = "<----   Width Increase  --->"
        Me.WidthIncrease_Button.UseVisualStyleBackColor = False
        '
        'De_MIt_Hide
        '
        Me.De_MIt_Hide.HeaderText = "Hide=2"
        Me.De_MIt_Hide.Name = "De_MIt_Hide"
        '
        'De_MasterItem_Setup_Saved_DG
        '
        DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle80.BackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle80.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle80.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle80.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle80.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_MasterItem_Setup_Saved_DG.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle80
        Me.De_MasterItem_Setup_Saved_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle84.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle84.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle84.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle84.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle84.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.De_MasterItem_Setup_Saved_DG.DefaultCellStyle = DataGridViewCellStyle84
        Me.De_MasterItem_Setup_Saved_DG.EnableHeadersVisualStyles = False
        Me.De_MasterItem_Setup_Saved_DG.Location = New System.Drawing.Point(765, 110)
        Me.De_MasterItem_Setup_Saved_DG.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_MasterItem_Setup_Saved_DG.Name = "De_MasterItem_Setup_Saved_DG"
        Me.De_MasterItem_Setup_Saved_DG.ReadOnly = True
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle85.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle85.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle85.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle85.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle85.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_MasterItem_Setup_Saved_DG.RowHeadersDefaultCellStyle = DataGridViewCellStyle85
        Me.De_MasterItem_Setup_Saved_DG.RowHeadersVisible = False
        Me.De_MasterItem_Setup_Saved_DG.RowTemplate.Height = 24
        Me.De_MasterItem_Setup_Saved_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.De_MasterItem_Setup_Saved_DG.Size = New System.Drawing.Size(329, 132)
        Me.De_MasterItem_Setup_Saved_DG.TabIndex = 302
        Me.De_MasterItem_Setup_Saved_DG.TabStop = False
        '
        'OtherMainPage
        '
        Me.OtherMainPage.Controls.Add(Me.PREPOST_DateTimePicker)
        Me.OtherMainPage.Controls.Add(Me.Setting_TabControl2)
        Me.OtherMainPage.Controls.Add(Me.OtherMainSetting_DataGridView)
        Me.OtherMainPage.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherMainPage.Location = New System.Drawing.Point(23, 4)
        Me.OtherMainPage.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OtherMainPage.Name = "OtherMainPage"
        Me.OtherMainPage.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OtherMainPage.Size = New System.Drawing.Size(1264, 630)
        Me.OtherMainPage.TabIndex = 2
        Me.OtherMainPage.Text = "Other Main Setting"
        Me.OtherMainPage.UseVisualStyleBackColor = True
        '
        'PREPOST_DateTimePicker
        '
        Me.PREPOST_DateTimePicker.Enabled = False
        Me.PREPOST_DateTimePicker.Location = New System.Drawing.Point(1275, 8)
        Me.PREPOST_DateTimePicker.Name = "PREPOST_DateTimePicker"
        Me.PREPOST_DateTimePicker.Size = New System.Drawing.Size(21, 22)
        Me.PREPOST_DateTimePicker.TabIndex = 500
        '
        'Setting_TabControl2
        '
        Me.Setting_TabControl2.Controls.Add(Me.Setting_Main_TabPage)
        Me.Setting_TabControl2.Controls.Add(Me.Setting_Add01_TabPage)
        Me.Setting_TabControl2.Controls.Add(Me.Setting_Add02_TabPage)
        Me.Setting_TabControl2.Controls.Add(Me.Setting_Tax_TabPage)
        Me.Setting_TabControl2.Location = New System.Drawing.Point(4, 14)
        Me.Setting_TabControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.Setting_TabControl2.Name = "Setting_TabControl2"
        Me.Setting_TabControl2.SelectedIndex = 0
        Me.Setting_TabControl2.Size = New System.Drawing.Size(1504, 836)
        Me.Setting_TabControl2.TabIndex = 499
        '
        'Setting_Main_TabPage
        '
        Me.Setting_Main_TabPage.Controls.Add(Me.AppLocation_Cbx)
        Me.Setting_Main_TabPage.Controls.Add(Me.Close_Button_OtherMainSetting)
        Me.Setting_Main_TabPage.Controls.Add(Me.All_Set_DataGridView)
        Me.Setting_Main_TabPage.Controls.Add(Me.De_Save_as_Text_CheckBox1)
        Me.Setting_Main_TabPage.Controls.Add(Me.WithCustName_CB)
        Me.Setting_Main_TabPage.Controls.Add(Me.De_Save_Printer_TextFile_CheckBox)
        Me.Setting_Main_TabPage.Controls.Add(Me.Main_02_Tabpage)
        Me.Setting_Main_TabPage.Controls.Add(Me.WidthIncrease_Button)
        Me.Setting_Main_TabPage.Controls.Add(Me.Save_Button_OtherMainSetting)
        Me.Setting_Main_TabPage.Location = New System.Drawing.Point(4, 25)
        Me.Setting_Main_TabPage.Margin = New System.Windows.Forms.Padding(4)
        Me.Setting_Main_TabPage.Name = "Setting_Main_TabPage"
        Me.Setting_Main_TabPage.Padding = New System.Windows.Forms.Padding(4)
        Me.Setting_Main_TabPage.Size = New System.Drawing.Size(1496, 807)
        Me.Setting_Main_TabPage.TabIndex = 0
        Me.Setting_Main_TabPage.Text = "Main"
        Me.Setting_Main_TabPage.UseVisualStyleBackColor = True
        '
        'Close_Button_OtherMainSetting
        '
        Me.Close_Button_OtherMainSetting.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Close_Button_OtherMainSetting.Location = New System.Drawing.Point(346, 7)
        Me.Close_Button_OtherMainSetting.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Close_Button_OtherMainSetting.Name = "Close_Button_OtherMainSetting"
        Me.Close_Button_OtherMainSetting.Size = New System.Drawing.Size(97, 27)
        Me.Close_Button_OtherMainSetting.TabIndex = 532
        Me.Close_Button_OtherMainSetting.Tag = "New"
        Me.Close_Button_OtherMainSetting.Text = "Close"
        Me.Close_Button_OtherMainSetting.UseVisualStyleBackColor = True
        '
        'All_Set_DataGridView
        '
        Me.All_Set_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.All_Set_DataGridView.Location = New System.Drawing.Point(1101, 5)
        Me.All_Set_DataGridView.Name = "All_Set_DataGridView"
        Me.All_Set_DataGridView.Size = New System.Drawing.Size(70, 32)
        Me.All_Set_DataGridView.TabIndex = 531
        '
        'De_Save_as_Text_CheckBox1
        '
        Me.De_Save_as_Text_CheckBox1.AutoSize = True
        Me.De_Save_as_Text_CheckBox1.Location = New System.Drawing.Point(661, 14)
        Me.De_Save_as_Text_CheckBox1.Name = "De_Save_as_Text_CheckBox1"
        Me.De_Save_as_Text_CheckBox1.Size = New System.Drawing.Size(135, 20)
        Me.De_Save_as_Text_CheckBox1.TabIndex = 530
        Me.De_Save_as_Text_CheckBox1.Text = "Save_All_as_Text_File"
        Me.ToolTip_ALL.SetToolTip(Me.De_Save_as_Text_CheckBox1, "Created and Saved_Full Transaction Setting_File.")
        Me.De_Save_as_Text_CheckBox1.UseVisualStyleBackColor = True
        '
        'WithCustName_CB
        '
        Me.WithCustName_CB.AutoSize = True
        Me.WithCustName_CB.Location = New System.Drawing.Point(798, 14)
        Me.WithCustName_CB.Name = "WithCustName_CB"
        Me.WithCustName_CB.Size = New System.Drawing.Size(138, 20)
        Me.WithCustName_CB.TabIndex = 529
        Me.WithCustName_CB.Text = "Text File With DB Name"
        Me.ToolTip_ALL.SetToolTip(Me.WithCustName_CB, "Save All as Texttile with Client Name")
        Me.WithCustName_CB.UseVisualStyleBackColor = True
        '
        'De_Save_Printer_TextFile_CheckBox
        '
        Me.De_Save_Printer_TextFile_CheckBox.AutoSize = True
        Me.De_Save_Printer_TextFile_CheckBox.Location = New System.Drawing.Point(516, 16)
        Me.De_Save_Printer_TextFile_CheckBox.Name = "De_Save_Printer_TextFile_CheckBox"
        Me.De_Save_Printer_TextFile_CheckBox.Size = New System.Drawing.Size(138, 20)
        Me.De_Save_Printer_TextFile_CheckBox.TabIndex = 528
        Me.De_Save_Printer_TextFile_CheckBox.Text = "Save_Printer_Text_File"
        Me.ToolTip_ALL.SetToolTip(Me.De_Save_Printer_TextFile_CheckBox, "File Created and Saved_Printer Setting_Text_File  as Per Transaction Name")
        Me.De_Save_Printer_TextFile_CheckBox.UseVisualStyleBackColor = True
        '
        'Main_02_Tabpage
        '
        Me.Main_02_Tabpage.Controls.Add(Me.Main_Inner_Tabpage)
        Me.Main_02_Tabpage.Controls.Add(Me.Total_Help_TabPage)
        Me.Main_02_Tabpage.Controls.Add(Me.TabPage16)
        Me.Main_02_Tabpage.Controls.Add(Me.TabPage19)
        Me.Main_02_Tabpage.Location = New System.Drawing.Point(7, 54)
        Me.Main_02_Tabpage.Name = "Main_02_Tabpage"
        Me.Main_02_Tabpage.SelectedIndex = 0
        Me.Main_02_Tabpage.Size = New System.Drawing.Size(994, 742)
        Me.Main_02_Tabpage.TabIndex = 527
        '
        'Main_Inner_Tabpage
        '
        Me.Main_Inner_Tabpage.Controls.Add(Me.MAIN_01_PANEL)
        Me.Main_Inner_Tabpage.Location = New System.Drawing.Point(4, 25)
        Me.Main_Inner_Tabpage.Name = "Main_Inner_Tabpage"
        Me.Main_Inner_Tabpage.Padding = New System.Windows.Forms.Padding(3)
        Me.Main_Inner_Tabpage.Size = New System.Drawing.Size(986, 713)
        Me.Main_Inner_Tabpage.TabIndex = 0
        Me.Main_Inner_Tabpage.Text = "Main_01"
        Me.Main_Inner_Tabpage.UseVisualStyleBackColor = True
        '
        'MAIN_01_PANEL
        '
        Me.MAIN_01_PANEL.AutoScroll = True
        Me.MAIN_01_PANEL.Controls.Add(Me.BranchChange_Cbx)
        Me.MAIN_01_PANEL.Controls.Add(Me.Label90)
        Me.MAIN_01_PANEL.Controls.Add(Me.Other_GroupBox1)
        Me.MAIN_01_PANEL.Controls.Add(Me.GroupBox2)
        Me.MAIN_01_PANEL.Controls.Add(Me.Change_Start_SerieNo)
        Me.MAIN_01_PANEL.Controls.Add(Me.CurrencyAPI)
        Me.MAIN_01_PANEL.Controls.Add(Me.De_BackGroundColorChg)
        Me.MAIN_01_PANEL.Controls.Add(Me.Setting_Tax_GroupBox)
        Me.MAIN_01_PANEL.Controls.Add(Me.AutosetPanel1)
        Me.MAIN_01_PANEL.Controls.Add(Me.De_PrintDocumentGroupBox1)
        Me.MAIN_01_PANEL.Controls.Add(Me.Lan_MaGroupBox11)
        Me.MAIN_01_PANEL.Controls.Add(Me.Select_GroupBox1)
        Me.MAIN_01_PANEL.Controls.Add(Me.GroupBox6)
        Me.MAIN_01_PANEL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MAIN_01_PANEL.Location = New System.Drawing.Point(3, 3)
        Me.MAIN_01_PANEL.Name = "MAIN_01_PANEL"
        Me.MAIN_01_PANEL.Size = New System.Drawing.Size(980, 707)
        Me.MAIN_01_PANEL.TabIndex = 526
        '
        'BranchChange_Cbx
        '
        Me.BranchChange_Cbx.BackColor = System.Drawing.Color.ForestGreen
        Me.BranchChange_Cbx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BranchChange_Cbx.ForeColor = System.Drawing.Color.White
        Me.BranchChange_Cbx.FormattingEnabled = True
        Me.BranchChange_Cbx.Location = New System.Drawing.Point(214, 443)
        Me.BranchChange_Cbx.Name = "BranchChange_Cbx"
        Me.BranchChange_Cbx.Size = New System.Drawing.Size(210, 24)
        Me.BranchChange_Cbx.TabIndex = 528
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(212, 425)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(92, 15)
        Me.Label90.TabIndex = 527
        Me.Label90.Text = "Branch Change"
        '
        'Other_GroupBox1
        '
        Me.Other_GroupBox1.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.Other_GroupBox1.Controls.Add(Me.Panel6)
        Me.Other_GroupBox1.Controls.Add(Me.Panel7)
        Me.Other_GroupBox1.Controls.Add(Me.RemainStockAdjust_Cbx)
        Me.Other_GroupBox1.Controls.Add(Me.SODC_Control_Cbx)
        Me.Other_GroupBox1.Controls.Add(Me.SODC_Selection_Cbx)
        Me.Other_GroupBox1.Controls.Add(Me.App_Document_ComboBox)
        Me.Other_GroupBox1.Controls.Add(Me.Label80)
        Me.Other_GroupBox1.Controls.Add(Me.In_Trans_Sub_Type_Cbx)
        Me.Other_GroupBox1.Controls.Add(Me.In_Doc_Type_Cbx)
        Me.Other_GroupBox1.Controls.Add(Me.Out_Trans_Sub_Type_Cbx)
        Me.Other_GroupBox1.Controls.Add(Me.Out_Doc_Type_Cbx)
        Me.Other_GroupBox1.Controls.Add(Me.DocumentType_Cbx)
        Me.Other_GroupBox1.Controls.Add(Me.Label79)
        Me.Other_GroupBox1.Controls.Add(Me.TransactionSubType_Cbx)
        Me.Other_GroupBox1.Controls.Add(Me.Label76)
        Me.Other_GroupBox1.Controls.Add(Me.Ledge_Rounded_CB)
        Me.Other_GroupBox1.Controls.Add(Me.Help_PendingStatement_CheckBox)
        Me.Other_GroupBox1.Controls.Add(Me.Panel5)
        Me.Other_GroupBox1.Controls.Add(Me.Label19)
        Me.Other_GroupBox1.Controls.Add(Me.Label35)
        Me.Other_GroupBox1.Controls.Add(Me.Label73)
        Me.Other_GroupBox1.Location = New System.Drawing.Point(459, 173)
        Me.Other_GroupBox1.Name = "Other_GroupBox1"
        Me.Other_GroupBox1.Size = New System.Drawing.Size(458, 310)
        Me.Other_GroupBox1.TabIndex = 523
        Me.Other_GroupBox1.TabStop = False
        Me.Other_GroupBox1.Text = "Transaction Type"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.De_StockValidated_No_RadioButton)
        Me.Panel6.Controls.Add(Me.De_StockValidated_Yes_RadioButton)
        Me.Panel6.Location = New System.Drawing.Point(62, 43)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(117, 26)
        Me.Panel6.TabIndex = 320
        '
        'De_StockValidated_No_RadioButton
        '
        Me.De_StockValidated_No_RadioButton.AutoSize = True
        Me.De_StockValidated_No_RadioButton.Checked = True
        Me.De_StockValidated_No_RadioButton.Location = New System.Drawing.Point(64, 5)
        Me.De_StockValidated_No_RadioButton.Name = "De_StockValidated_No_RadioButton"
        Me.De_StockValidated_No_RadioButton.Size = New System.Drawing.Size(39, 20)
        Me.De_StockValidated_No_RadioButton.TabIndex = 1
        Me.De_StockValidated_No_RadioButton.TabStop = True
        Me.De_StockValidated_No_RadioButton.Text = "No"
        Me.De_StockValidated_No_RadioButton.UseVisualStyleBackColor = True
        '
        'De_StockValidated_Yes_RadioButton
        '
        Me.De_StockValidated_Yes_RadioButton.AutoSize = True
        Me.De_StockValidated_Yes_RadioButton.Location = New System.Drawing.Point(15, 4)
        Me.De_StockValidated_Yes_RadioButton.Name = "De_StockValidated_Yes_RadioButton"
        Me.De_StockValidated_Yes_RadioButton.Size = New System.Drawing.Size(43, 20)
        Me.De_StockValidated_Yes_RadioButton.TabIndex = 0
        Me.De_StockValidated_Yes_RadioButton.Text = "Yes"
        Me.De_StockValidated_Yes_RadioButton.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.De_Document_Out_RadioButton)
        Me.Panel7.Controls.Add(Me.De_Document_In_RadioButton)
        Me.Panel7.Location = New System.Drawing.Point(62, 85)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(117, 26)
        Me.Panel7.TabIndex = 321
        '
        'De_Document_Out_RadioButton
        '
        Me.De_Document_Out_RadioButton.AutoSize = True
        Me.De_Document_Out_RadioButton.Checked = True
        Me.De_Document_Out_RadioButton.Location = New System.Drawing.Point(64, 5)
        Me.De_Document_Out_RadioButton.Name = "De_Document_Out_RadioButton"
        Me.De_Document_Out_RadioButton.Size = New System.Drawing.Size(48, 20)
        Me.De_Document_Out_RadioButton.TabIndex = 1
        Me.De_Document_Out_RadioButton.TabStop = True
        Me.De_Document_Out_RadioButton.Text = "OUT"
        Me.De_Document_Out_RadioButton.UseVisualStyleBackColor = True
        '
        'De_Document_In_RadioButton
        '
        Me.De_Document_In_RadioButton.AutoSize = True
        Me.De_Document_In_RadioButton.Location = New System.Drawing.Point(15, 4)
        Me.De_Document_In_RadioButton.Name = "De_Document_In_RadioButton"
        Me.De_Document_In_RadioButton.Size = New System.Drawing.Size(36, 20)
        Me.De_Document_In_RadioButton.TabIndex = 0
        Me.De_Document_In_RadioButton.Text = "IN"
        Me.De_Document_In_RadioButton.UseVisualStyleBackColor = True
        '
        'RemainStockAdjust_Cbx
        '
        Me.RemainStockAdjust_Cbx.AutoSize = True
        Me.RemainStockAdjust_Cbx.Location = New System.Drawing.Point(62, 67)
        Me.RemainStockAdjust_Cbx.Margin = New System.Windows.Forms.Padding(4)
        Me.RemainStockAdjust_Cbx.Name = "RemainStockAdjust_Cbx"
        Me.RemainStockAdjust_Cbx.Size = New System.Drawing.Size(121, 20)
        Me.RemainStockAdjust_Cbx.TabIndex = 522
        Me.RemainStockAdjust_Cbx.Text = "Remain Stock Adjust"
        Me.RemainStockAdjust_Cbx.UseVisualStyleBackColor = True
        '
        'SODC_Control_Cbx
        '
        Me.SODC_Control_Cbx.AutoSize = True
        Me.SODC_Control_Cbx.ForeColor = System.Drawing.Color.Red
        Me.SODC_Control_Cbx.Location = New System.Drawing.Point(15, 252)
        Me.SODC_Control_Cbx.Name = "SODC_Control_Cbx"
        Me.SODC_Control_Cbx.Size = New System.Drawing.Size(103, 20)
        Me.SODC_Control_Cbx.TabIndex = 521
        Me.SODC_Control_Cbx.TabStop = False
        Me.SODC_Control_Cbx.Tag = ""
        Me.SODC_Control_Cbx.Text = "SO / DC Control"
        Me.ToolTip_ALL.SetToolTip(Me.SODC_Control_Cbx, "Include some of Total Field / Recover in the Item for Print out Purpose. Note Pri" &
        "nt and Save  to be False")
        Me.SODC_Control_Cbx.UseVisualStyleBackColor = True
        '
        'SODC_Selection_Cbx
        '
        Me.SODC_Selection_Cbx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SODC_Selection_Cbx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SODC_Selection_Cbx.FormattingEnabled = True
        Me.SODC_Selection_Cbx.Items.AddRange(New Object() {"Main Data / Single PO/DC", "Item Data / Multi PO/DC"})
        Me.SODC_Selection_Cbx.Location = New System.Drawing.Point(11, 273)
        Me.SODC_Selection_Cbx.Name = "SODC_Selection_Cbx"
        Me.SODC_Selection_Cbx.Size = New System.Drawing.Size(175, 24)
        Me.SODC_Selection_Cbx.TabIndex = 520
        Me.SODC_Selection_Cbx.Text = "Main Data / Single PO/DC"
        '
        'App_Document_ComboBox
        '
        Me.App_Document_ComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.App_Document_ComboBox.Enabled = False
        Me.App_Document_ComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.App_Document_ComboBox.FormattingEnabled = True
        Me.App_Document_ComboBox.Items.AddRange(New Object() {"Quotation", "Offer", "Proforma Invoice", "DC-Out-Vendor", "DC-IN-Vendor", "DC-Out-Customer", "DC-IN-Customer", "Purchase Order", "Purchase Invoice", "Purchase Return", "Sales Order", "Sales Invoice", "Sales Return"})
        Me.App_Document_ComboBox.Location = New System.Drawing.Point(11, 227)
        Me.App_Document_ComboBox.Name = "App_Document_ComboBox"
        Me.App_Document_ComboBox.Size = New System.Drawing.Size(175, 24)
        Me.App_Document_ComboBox.TabIndex = 518
        Me.App_Document_ComboBox.Text = "INOUT_Usage_Cbx"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(12, 208)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(99, 16)
        Me.Label80.TabIndex = 515
        Me.Label80.Text = "Usage of Document"
        '
        'In_Trans_Sub_Type_Cbx
        '
        Me.In_Trans_Sub_Type_Cbx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.In_Trans_Sub_Type_Cbx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.In_Trans_Sub_Type_Cbx.FormattingEnabled = True
        Me.In_Trans_Sub_Type_Cbx.Items.AddRange(New Object() {"", "Supply", "Import", "SKD/CKD/Lots", "Job Work Returns", "Sales Return", "Exhibition or fairs", "For own Use", "Others"})
        Me.In_Trans_Sub_Type_Cbx.Location = New System.Drawing.Point(254, 132)
        Me.In_Trans_Sub_Type_Cbx.Name = "In_Trans_Sub_Type_Cbx"
        Me.In_Trans_Sub_Type_Cbx.Size = New System.Drawing.Size(173, 24)
        Me.In_Trans_Sub_Type_Cbx.TabIndex = 505
        Me.In_Trans_Sub_Type_Cbx.Text = "In_Trans_Sub_Type_Cbx"
        '
        'In_Doc_Type_Cbx
        '
        Me.In_Doc_Type_Cbx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.In_Doc_Type_Cbx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.In_Doc_Type_Cbx.FormattingEnabled = True
        Me.In_Doc_Type_Cbx.Items.AddRange(New Object() {"Tax Invoice", "Bill of Supply", "Delivery Challan", "Others", "Bill of Entry"})
        Me.In_Doc_Type_Cbx.Location = New System.Drawing.Point(292, 178)
        Me.In_Doc_Type_Cbx.Name = "In_Doc_Type_Cbx"
        Me.In_Doc_Type_Cbx.Size = New System.Drawing.Size(130, 24)
        Me.In_Doc_Type_Cbx.TabIndex = 504
        Me.In_Doc_Type_Cbx.Text = "In_Doc_Type_Cbx"
        '
        'Out_Trans_Sub_Type_Cbx
        '
        Me.Out_Trans_Sub_Type_Cbx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Out_Trans_Sub_Type_Cbx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Out_Trans_Sub_Type_Cbx.FormattingEnabled = True
        Me.Out_Trans_Sub_Type_Cbx.Items.AddRange(New Object() {"", "Supply", "Export", "Job Work", "SKD/CKD/Lots", "Recipient not known", "For own Use", "Exhibition or fairs", "Line Sales", "Others"})
        Me.Out_Trans_Sub_Type_Cbx.Location = New System.Drawing.Point(251, 71)
        Me.Out_Trans_Sub_Type_Cbx.Name = "Out_Trans_Sub_Type_Cbx"
        Me.Out_Trans_Sub_Type_Cbx.Size = New System.Drawing.Size(173, 24)
        Me.Out_Trans_Sub_Type_Cbx.TabIndex = 503
        Me.Out_Trans_Sub_Type_Cbx.Text = "Out_Trans_Sub_Type_Cbx"
        '
        'Out_Doc_Type_Cbx
        '
        Me.Out_Doc_Type_Cbx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Out_Doc_Type_Cbx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Out_Doc_Type_Cbx.FormattingEnabled = True
        Me.Out_Doc_Type_Cbx.Items.AddRange(New Object() {"", "Tax Invoice", "Bill of Supply", "Delivery Challan", "Others"})
        Me.Out_Doc_Type_Cbx.Location = New System.Drawing.Point(288, 45)
        Me.Out_Doc_Type_Cbx.Name = "Out_Doc_Type_Cbx"
        Me.Out_Doc_Type_Cbx.Size = New System.Drawing.Size(130, 24)
        Me.Out_Doc_Type_Cbx.TabIndex = 502
        Me.Out_Doc_Type_Cbx.Text = "Out_Doc_Type_Cbx"
        '
        'DocumentType_Cbx
        '
        Me.DocumentType_Cbx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DocumentType_Cbx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DocumentType_Cbx.FormattingEnabled = True
        Me.DocumentType_Cbx.Items.AddRange(New Object() {"", "Tax Invoice", "Bill of Supply", "Delivery Challan", "Others"})
        Me.DocumentType_Cbx.Location = New System.Drawing.Point(8, 178)
        Me.DocumentType_Cbx.Name = "DocumentType_Cbx"
        Me.DocumentType_Cbx.Size = New System.Drawing.Size(176, 24)
        Me.DocumentType_Cbx.TabIndex = 500
        Me.DocumentType_Cbx.Text = "Delivery Challan"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(7, 161)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(80, 16)
        Me.Label79.TabIndex = 499
        Me.Label79.Text = "Document_type"
        '
        'TransactionSubType_Cbx
        '
        Me.TransactionSubType_Cbx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TransactionSubType_Cbx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TransactionSubType_Cbx.FormattingEnabled = True
        Me.TransactionSubType_Cbx.Items.AddRange(New Object() {"", "Supply", "Export", "Job Work", "SKD/CKD/Lots", "Recipient not known", "For own Use", "Exhibition or fairs", "Line Sales", "Others"})
        Me.TransactionSubType_Cbx.Location = New System.Drawing.Point(10, 136)
        Me.TransactionSubType_Cbx.Name = "TransactionSubType_Cbx"
        Me.TransactionSubType_Cbx.Size = New System.Drawing.Size(174, 24)
        Me.TransactionSubType_Cbx.TabIndex = 497
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(7, 116)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(113, 16)
        Me.Label76.TabIndex = 498
        Me.Label76.Text = "Transaction Sub-Type"
        '
        'Ledge_Rounded_CB
        '
        Me.Ledge_Rounded_CB.AutoSize = True
        Me.Ledge_Rounded_CB.ForeColor = System.Drawing.Color.Red
        Me.Ledge_Rounded_CB.Location = New System.Drawing.Point(267, 232)
        Me.Ledge_Rounded_CB.Name = "Ledge_Rounded_CB"
        Me.Ledge_Rounded_CB.Size = New System.Drawing.Size(158, 20)
        Me.Ledge_Rounded_CB.TabIndex = 496
        Me.Ledge_Rounded_CB.TabStop = False
        Me.Ledge_Rounded_CB.Tag = ""
        Me.Ledge_Rounded_CB.Text = "Gross Amount Not Rounded"
        Me.Ledge_Rounded_CB.UseVisualStyleBackColor = True
        '
        'Help_PendingStatement_CheckBox
        '
        Me.Help_PendingStatement_CheckBox.AutoSize = True
        Me.Help_PendingStatement_CheckBox.ForeColor = System.Drawing.Color.Red
        Me.Help_PendingStatement_CheckBox.Location = New System.Drawing.Point(266, 207)
        Me.Help_PendingStatement_CheckBox.Name = "Help_PendingStatement_CheckBox"
        Me.Help_PendingStatement_CheckBox.Size = New System.Drawing.Size(113, 20)
        Me.Help_PendingStatement_CheckBox.TabIndex = 495
        Me.Help_PendingStatement_CheckBox.TabStop = False
        Me.Help_PendingStatement_CheckBox.Tag = ""
        Me.Help_PendingStatement_CheckBox.Text = "Pending Statement"
        Me.ToolTip_ALL.SetToolTip(Me.Help_PendingStatement_CheckBox, "Include some of Total Field / Recover in the Item for Print out Purpose. Note Pri" &
        "nt and Save  to be False")
        Me.Help_PendingStatement_CheckBox.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.De_LedgerPosting_No_RadioButton)
        Me.Panel5.Controls.Add(Me.De_LedgerPosting_Yes_RadioButton)
        Me.Panel5.Location = New System.Drawing.Point(61, 15)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(117, 26)
        Me.Panel5.TabIndex = 323
        '
        'De_LedgerPosting_No_RadioButton
        '
        Me.De_LedgerPosting_No_RadioButton.AutoSize = True
        Me.De_LedgerPosting_No_RadioButton.Checked = True
        Me.De_LedgerPosting_No_RadioButton.Location = New System.Drawing.Point(64, 5)
        Me.De_LedgerPosting_No_RadioButton.Name = "De_LedgerPosting_No_RadioButton"
        Me.De_LedgerPosting_No_RadioButton.Size = New System.Drawing.Size(39, 20)
        Me.De_LedgerPosting_No_RadioButton.TabIndex = 1
        Me.De_LedgerPosting_No_RadioButton.TabStop = True
        Me.De_LedgerPosting_No_RadioButton.Text = "No"
        Me.De_LedgerPosting_No_RadioButton.UseVisualStyleBackColor = True
        '
        'De_LedgerPosting_Yes_RadioButton
        '
        Me.De_LedgerPosting_Yes_RadioButton.AutoSize = True
        Me.De_LedgerPosting_Yes_RadioButton.Location = New System.Drawing.Point(15, 4)
        Me.De_LedgerPosting_Yes_RadioButton.Name = "De_LedgerPosting_Yes_RadioButton"
        Me.De_LedgerPosting_Yes_RadioButton.Size = New System.Drawing.Size(43, 20)
        Me.De_LedgerPosting_Yes_RadioButton.TabIndex = 0
        Me.De_LedgerPosting_Yes_RadioButton.Text = "Yes"
        Me.De_LedgerPosting_Yes_RadioButton.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(4, 91)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(54, 16)
        Me.Label19.TabIndex = 318
        Me.Label19.Text = "Document"
        Me.ToolTip_ALL.SetToolTip(Me.Label19, "Receive / Issue Document    ")
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(5, 44)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(51, 27)
        Me.Label35.TabIndex = 319
        Me.Label35.Text = "Stock Validated"
        Me.ToolTip_ALL.SetToolTip(Me.Label35, "Activate Stock Validated")
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(5, 15)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(45, 29)
        Me.Label73.TabIndex = 322
        Me.Label73.Text = "Ledger Posting"
        Me.ToolTip_ALL.SetToolTip(Me.Label73, "Activte Ledger Posting")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Supply_Type_TB_06)
        Me.GroupBox2.Controls.Add(Me.Supply_Type_TB_05)
        Me.GroupBox2.Controls.Add(Me.Supply_Type_TB_04)
        Me.GroupBox2.Controls.Add(Me.Supply_Type_TB_03)
        Me.GroupBox2.Controls.Add(Me.Supply_Type_TB_02)
        Me.GroupBox2.Controls.Add(Me.Supply_Type_TB_01)
        Me.GroupBox2.Controls.Add(Me.PrintMethod_Cbx_06)
        Me.GroupBox2.Controls.Add(Me.PrintMethod_Cbx_05)
        Me.GroupBox2.Controls.Add(Me.PrintMethod_Cbx_04)
        Me.GroupBox2.Controls.Add(Me.PrintMethod_Cbx_03)
        Me.GroupBox2.Controls.Add(Me.PrintMethod_Cbx_02)
        Me.GroupBox2.Controls.Add(Me.PrintMethod_Cbx_01)
        Me.GroupBox2.Location = New System.Drawing.Point(677, 307)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(220, 189)
        Me.GroupBox2.TabIndex = 526
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Supply Type Vs Print Method"
        '
        'Supply_Type_TB_06
        '
        Me.Supply_Type_TB_06.Location = New System.Drawing.Point(12, 152)
        Me.Supply_Type_TB_06.Name = "Supply_Type_TB_06"
        Me.Supply_Type_TB_06.ReadOnly = True
        Me.Supply_Type_TB_06.Size = New System.Drawing.Size(56, 22)
        Me.Supply_Type_TB_06.TabIndex = 538
        Me.Supply_Type_TB_06.Text = "DEXP"
        Me.Supply_Type_TB_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Supply_Type_TB_05
        '
        Me.Supply_Type_TB_05.Location = New System.Drawing.Point(11, 128)
        Me.Supply_Type_TB_05.Name = "Supply_Type_TB_05"
        Me.Supply_Type_TB_05.ReadOnly = True
        Me.Supply_Type_TB_05.Size = New System.Drawing.Size(56, 22)
        Me.Supply_Type_TB_05.TabIndex = 537
        Me.Supply_Type_TB_05.Text = "EXPWOP"
        Me.Supply_Type_TB_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Supply_Type_TB_04
        '
        Me.Supply_Type_TB_04.Location = New System.Drawing.Point(9, 102)
        Me.Supply_Type_TB_04.Name = "Supply_Type_TB_04"
        Me.Supply_Type_TB_04.ReadOnly = True
        Me.Supply_Type_TB_04.Size = New System.Drawing.Size(56, 22)
        Me.Supply_Type_TB_04.TabIndex = 536
        Me.Supply_Type_TB_04.Text = "EXPWP"
        Me.Supply_Type_TB_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Supply_Type_TB_03
        '
        Me.Supply_Type_TB_03.Location = New System.Drawing.Point(9, 74)
        Me.Supply_Type_TB_03.Name = "Supply_Type_TB_03"
        Me.Supply_Type_TB_03.ReadOnly = True
        Me.Supply_Type_TB_03.Size = New System.Drawing.Size(56, 22)
        Me.Supply_Type_TB_03.TabIndex = 535
        Me.Supply_Type_TB_03.Text = "SEZWOP"
        Me.Supply_Type_TB_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Supply_Type_TB_02
        '
        Me.Supply_Type_TB_02.Location = New System.Drawing.Point(11, 49)
        Me.Supply_Type_TB_02.Name = "Supply_Type_TB_02"
        Me.Supply_Type_TB_02.ReadOnly = True
        Me.Supply_Type_TB_02.Size = New System.Drawing.Size(56, 22)
        Me.Supply_Type_TB_02.TabIndex = 534
        Me.Supply_Type_TB_02.Text = "SEZWP"
        Me.Supply_Type_TB_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Supply_Type_TB_01
        '
        Me.Supply_Type_TB_01.Location = New System.Drawing.Point(9, 22)
        Me.Supply_Type_TB_01.Name = "Supply_Type_TB_01"
        Me.Supply_Type_TB_01.ReadOnly = True
        Me.Supply_Type_TB_01.Size = New System.Drawing.Size(56, 22)
        Me.Supply_Type_TB_01.TabIndex = 533
        Me.Supply_Type_TB_01.Text = "B2B"
        Me.Supply_Type_TB_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PrintMethod_Cbx_06
        '
        Me.PrintMethod_Cbx_06.FormattingEnabled = True
        Me.PrintMethod_Cbx_06.Items.AddRange(New Object() {"M01", "M02", "M03", "M04", "M05", "M06"})
        Me.PrintMethod_Cbx_06.Location = New System.Drawing.Point(70, 150)
        Me.PrintMethod_Cbx_06.Name = "PrintMethod_Cbx_06"
        Me.PrintMethod_Cbx_06.Size = New System.Drawing.Size(107, 24)
        Me.PrintMethod_Cbx_06.TabIndex = 532
        Me.PrintMethod_Cbx_06.Text = "M01"
        '
        'PrintMethod_Cbx_05
        '
        Me.PrintMethod_Cbx_05.FormattingEnabled = True
        Me.PrintMethod_Cbx_05.Items.AddRange(New Object() {"M01", "M02", "M03", "M04", "M05", "M06"})
        Me.PrintMethod_Cbx_05.Location = New System.Drawing.Point(70, 124)
        Me.PrintMethod_Cbx_05.Name = "PrintMethod_Cbx_05"
        Me.PrintMethod_Cbx_05.Size = New System.Drawing.Size(107, 24)
        Me.PrintMethod_Cbx_05.TabIndex = 530
        Me.PrintMethod_Cbx_05.Text = "M01"
        '
        'PrintMethod_Cbx_04
        '
        Me.PrintMethod_Cbx_04.FormattingEnabled = True
        Me.PrintMethod_Cbx_04.Items.AddRange(New Object() {"M01", "M02", "M03", "M04", "M05", "M06"})
        Me.PrintMethod_Cbx_04.Location = New System.Drawing.Point(69, 98)
        Me.PrintMethod_Cbx_04.Name = "PrintMethod_Cbx_04"
        Me.PrintMethod_Cbx_04.Size = New System.Drawing.Size(107, 24)
        Me.PrintMethod_Cbx_04.TabIndex = 528
        Me.PrintMethod_Cbx_04.Text = "M01"
        '
        'PrintMethod_Cbx_03
        '
        Me.PrintMethod_Cbx_03.FormattingEnabled = True
        Me.PrintMethod_Cbx_03.Items.AddRange(New Object() {"M01", "M02", "M03", "M04", "M05", "M06"})
        Me.PrintMethod_Cbx_03.Location = New System.Drawing.Point(69, 72)
        Me.PrintMethod_Cbx_03.Name = "PrintMethod_Cbx_03"
        Me.PrintMethod_Cbx_03.Size = New System.Drawing.Size(107, 24)
        Me.PrintMethod_Cbx_03.TabIndex = 435
        Me.PrintMethod_Cbx_03.Text = "M01"
        '
        'PrintMethod_Cbx_02
        '
        Me.PrintMethod_Cbx_02.FormattingEnabled = True
        Me.PrintMethod_Cbx_02.Items.AddRange(New Object() {"M01", "M02", "M03", "M04", "M05", "M06"})
        Me.PrintMethod_Cbx_02.Location = New System.Drawing.Point(70, 47)
        Me.PrintMethod_Cbx_02.Name = "PrintMethod_Cbx_02"
        Me.PrintMethod_Cbx_02.Size = New System.Drawing.Size(107, 24)
        Me.PrintMethod_Cbx_02.TabIndex = 433
        Me.PrintMethod_Cbx_02.Text = "M01"
        '
        'PrintMethod_Cbx_01
        '
        Me.PrintMethod_Cbx_01.FormattingEnabled = True
    End Sub

End Class
