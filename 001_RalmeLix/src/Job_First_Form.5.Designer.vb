Partial Class Job_First_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_TB_10)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_TB_09)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_TB_08)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_TB_07)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_TB_06)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_TB_05)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_TB_04)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_TB_03)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_TB_02)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_CB_16)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_CB_14)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_CB_12)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_CB_11)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_CB_10)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_CB_09)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_CB_08)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_CB_07)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_CB_06)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_CB_05)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_CB_04)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_CB_03)
        Me.Total_Help_GroupBox.Controls.Add(Me.Enable_Total_Help_CB)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_CB_02)
        Me.Total_Help_GroupBox.Location = New System.Drawing.Point(576, 322)
        Me.Total_Help_GroupBox.Name = "Total_Help_GroupBox"
        Me.Total_Help_GroupBox.Size = New System.Drawing.Size(255, 482)
        Me.Total_Help_GroupBox.TabIndex = 526
        Me.Total_Help_GroupBox.TabStop = False
        Me.Total_Help_GroupBox.Text = "Total Help"
        Me.Total_Help_GroupBox.UseCompatibleTextRendering = True
        '
        'Total_help_TB_022
        '
        Me.Total_help_TB_022.Location = New System.Drawing.Point(116, 53)
        Me.Total_help_TB_022.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_022.Name = "Total_help_TB_022"
        Me.Total_help_TB_022.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_022.TabIndex = 553
        '
        'Total_help_CB_022
        '
        Me.Total_help_CB_022.AutoSize = True
        Me.Total_help_CB_022.Checked = True
        Me.Total_help_CB_022.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_022.Location = New System.Drawing.Point(16, 55)
        Me.Total_help_CB_022.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_022.Name = "Total_help_CB_022"
        Me.Total_help_CB_022.Size = New System.Drawing.Size(102, 20)
        Me.Total_help_CB_022.TabIndex = 552
        Me.Total_help_CB_022.Text = "LESS Dioscount"
        Me.Total_help_CB_022.UseVisualStyleBackColor = True
        '
        'Total_help_TB_01
        '
        Me.Total_help_TB_01.Location = New System.Drawing.Point(116, 27)
        Me.Total_help_TB_01.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_01.Name = "Total_help_TB_01"
        Me.Total_help_TB_01.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_01.TabIndex = 551
        '
        'Total_help_CB_01
        '
        Me.Total_help_CB_01.AutoSize = True
        Me.Total_help_CB_01.Checked = True
        Me.Total_help_CB_01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_01.Location = New System.Drawing.Point(16, 29)
        Me.Total_help_CB_01.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_01.Name = "Total_help_CB_01"
        Me.Total_help_CB_01.Size = New System.Drawing.Size(51, 20)
        Me.Total_help_CB_01.TabIndex = 550
        Me.Total_help_CB_01.Text = "Basic"
        Me.Total_help_CB_01.UseVisualStyleBackColor = True
        '
        'Total_help_TB_13
        '
        Me.Total_help_TB_13.Location = New System.Drawing.Point(116, 370)
        Me.Total_help_TB_13.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_13.Name = "Total_help_TB_13"
        Me.Total_help_TB_13.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_13.TabIndex = 549
        '
        'Total_help_CB_13
        '
        Me.Total_help_CB_13.AutoSize = True
        Me.Total_help_CB_13.Checked = True
        Me.Total_help_CB_13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_13.Location = New System.Drawing.Point(18, 372)
        Me.Total_help_CB_13.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_13.Name = "Total_help_CB_13"
        Me.Total_help_CB_13.Size = New System.Drawing.Size(91, 20)
        Me.Total_help_CB_13.TabIndex = 548
        Me.Total_help_CB_13.Text = "Add After Tax"
        Me.Total_help_CB_13.UseVisualStyleBackColor = True
        '
        'Total_help_TB_15
        '
        Me.Total_help_TB_15.Location = New System.Drawing.Point(116, 422)
        Me.Total_help_TB_15.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_15.Name = "Total_help_TB_15"
        Me.Total_help_TB_15.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_15.TabIndex = 547
        '
        'Total_help_CB_15
        '
        Me.Total_help_CB_15.AutoSize = True
        Me.Total_help_CB_15.Checked = True
        Me.Total_help_CB_15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_15.Location = New System.Drawing.Point(18, 422)
        Me.Total_help_CB_15.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_15.Name = "Total_help_CB_15"
        Me.Total_help_CB_15.Size = New System.Drawing.Size(99, 20)
        Me.Total_help_CB_15.TabIndex = 546
        Me.Total_help_CB_15.Text = "LESS After Tax"
        Me.Total_help_CB_15.UseVisualStyleBackColor = True
        '
        'Total_help_TB_16
        '
        Me.Total_help_TB_16.Location = New System.Drawing.Point(116, 447)
        Me.Total_help_TB_16.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_16.Name = "Total_help_TB_16"
        Me.Total_help_TB_16.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_16.TabIndex = 545
        '
        'Total_help_TB_14
        '
        Me.Total_help_TB_14.Location = New System.Drawing.Point(116, 395)
        Me.Total_help_TB_14.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_14.Name = "Total_help_TB_14"
        Me.Total_help_TB_14.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_14.TabIndex = 544
        '
        'Total_help_TB_12
        '
        Me.Total_help_TB_12.Location = New System.Drawing.Point(116, 346)
        Me.Total_help_TB_12.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_12.Name = "Total_help_TB_12"
        Me.Total_help_TB_12.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_12.TabIndex = 543
        '
        'Total_help_TB_11
        '
        Me.Total_help_TB_11.Location = New System.Drawing.Point(116, 320)
        Me.Total_help_TB_11.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_11.Name = "Total_help_TB_11"
        Me.Total_help_TB_11.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_11.TabIndex = 542
        '
        'Total_help_TB_10
        '
        Me.Total_help_TB_10.Location = New System.Drawing.Point(116, 292)
        Me.Total_help_TB_10.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_10.Name = "Total_help_TB_10"
        Me.Total_help_TB_10.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_10.TabIndex = 541
        '
        'Total_help_TB_09
        '
        Me.Total_help_TB_09.Location = New System.Drawing.Point(116, 266)
        Me.Total_help_TB_09.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_09.Name = "Total_help_TB_09"
        Me.Total_help_TB_09.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_09.TabIndex = 540
        '
        'Total_help_TB_08
        '
        Me.Total_help_TB_08.Location = New System.Drawing.Point(116, 239)
        Me.Total_help_TB_08.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_08.Name = "Total_help_TB_08"
        Me.Total_help_TB_08.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_08.TabIndex = 539
        '
        'Total_help_TB_07
        '
        Me.Total_help_TB_07.Location = New System.Drawing.Point(116, 210)
        Me.Total_help_TB_07.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_07.Name = "Total_help_TB_07"
        Me.Total_help_TB_07.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_07.TabIndex = 538
        '
        'Total_help_TB_06
        '
        Me.Total_help_TB_06.Location = New System.Drawing.Point(116, 186)
        Me.Total_help_TB_06.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_06.Name = "Total_help_TB_06"
        Me.Total_help_TB_06.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_06.TabIndex = 537
        '
        'Total_help_TB_05
        '
        Me.Total_help_TB_05.Location = New System.Drawing.Point(116, 160)
        Me.Total_help_TB_05.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_05.Name = "Total_help_TB_05"
        Me.Total_help_TB_05.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_05.TabIndex = 536
        '
        'Total_help_TB_04
        '
        Me.Total_help_TB_04.Location = New System.Drawing.Point(116, 132)
        Me.Total_help_TB_04.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_04.Name = "Total_help_TB_04"
        Me.Total_help_TB_04.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_04.TabIndex = 535
        '
        'Total_help_TB_03
        '
        Me.Total_help_TB_03.Location = New System.Drawing.Point(116, 106)
        Me.Total_help_TB_03.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_03.Name = "Total_help_TB_03"
        Me.Total_help_TB_03.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_03.TabIndex = 534
        '
        'Total_help_TB_02
        '
        Me.Total_help_TB_02.Location = New System.Drawing.Point(116, 79)
        Me.Total_help_TB_02.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_02.Name = "Total_help_TB_02"
        Me.Total_help_TB_02.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_02.TabIndex = 533
        '
        'Total_help_CB_16
        '
        Me.Total_help_CB_16.AutoSize = True
        Me.Total_help_CB_16.Checked = True
        Me.Total_help_CB_16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_16.Location = New System.Drawing.Point(16, 446)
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
        Me.Total_help_CB_14.Checked = True
        Me.Total_help_CB_14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_14.Location = New System.Drawing.Point(18, 395)
        Me.Total_help_CB_14.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_14.Name = "Total_help_CB_14"
        Me.Total_help_CB_14.Size = New System.Drawing.Size(99, 20)
        Me.Total_help_CB_14.TabIndex = 531
        Me.Total_help_CB_14.Text = "LESS After Tax"
        Me.Total_help_CB_14.UseVisualStyleBackColor = True
        '
        'Total_help_CB_12
        '
        Me.Total_help_CB_12.AutoSize = True
        Me.Total_help_CB_12.Checked = True
        Me.Total_help_CB_12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_12.Location = New System.Drawing.Point(18, 348)
        Me.Total_help_CB_12.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_12.Name = "Total_help_CB_12"
        Me.Total_help_CB_12.Size = New System.Drawing.Size(91, 20)
        Me.Total_help_CB_12.TabIndex = 530
        Me.Total_help_CB_12.Text = "Add After Tax"
        Me.Total_help_CB_12.UseVisualStyleBackColor = True
        '
        'Total_help_CB_11
        '
        Me.Total_help_CB_11.AutoSize = True
        Me.Total_help_CB_11.Checked = True
        Me.Total_help_CB_11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_11.Location = New System.Drawing.Point(18, 322)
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
        Me.Total_help_CB_10.Location = New System.Drawing.Point(18, 294)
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
        Me.Total_help_CB_09.Checked = True
        Me.Total_help_CB_09.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_09.Location = New System.Drawing.Point(16, 267)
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
        Me.Total_help_CB_08.Checked = True
        Me.Total_help_CB_08.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_08.Location = New System.Drawing.Point(16, 241)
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
        Me.Total_help_CB_07.Checked = True
        Me.Total_help_CB_07.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_07.Location = New System.Drawing.Point(16, 215)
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
        Me.Total_help_CB_06.Checked = True
        Me.Total_help_CB_06.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_06.Location = New System.Drawing.Point(16, 189)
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
        Me.Total_help_CB_05.Checked = True
        Me.Total_help_CB_05.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_05.Location = New System.Drawing.Point(16, 163)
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
        Me.Total_help_CB_04.Location = New System.Drawing.Point(16, 135)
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
        Me.Total_help_CB_03.Checked = True
        Me.Total_help_CB_03.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_03.Location = New System.Drawing.Point(16, 107)
        Me.Total_help_CB_03.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_03.Name = "Total_help_CB_03"
        Me.Total_help_CB_03.Size = New System.Drawing.Size(100, 20)
        Me.Total_help_CB_03.TabIndex = 521
        Me.Total_help_CB_03.Text = "Add before Tax"
        Me.Total_help_CB_03.UseVisualStyleBackColor = True
        '
        'Enable_Total_Help_CB
        '
        Me.Enable_Total_Help_CB.AutoSize = True
        Me.Enable_Total_Help_CB.Checked = True
        Me.Enable_Total_Help_CB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Enable_Total_Help_CB.Location = New System.Drawing.Point(79, 5)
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
        Me.Total_help_CB_02.Checked = True
        Me.Total_help_CB_02.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_02.Location = New System.Drawing.Point(16, 81)
        Me.Total_help_CB_02.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_02.Name = "Total_help_CB_02"
        Me.Total_help_CB_02.Size = New System.Drawing.Size(100, 20)
        Me.Total_help_CB_02.TabIndex = 435
        Me.Total_help_CB_02.Text = "Add before Tax"
        Me.Total_help_CB_02.UseVisualStyleBackColor = True
        '
        'Limit_Ref_TextBox
        '
        Me.Limit_Ref_TextBox.Location = New System.Drawing.Point(544, 728)
        Me.Limit_Ref_TextBox.Name = "Limit_Ref_TextBox"
        Me.Limit_Ref_TextBox.Size = New System.Drawing.Size(29, 22)
        Me.Limit_Ref_TextBox.TabIndex = 525
        Me.Limit_Ref_TextBox.Text = "0"
        '
        'DocRef_Sort_Enable_CheckBox
        '
        Me.DocRef_Sort_Enable_CheckBox.AutoSize = True
        Me.DocRef_Sort_Enable_CheckBox.Checked = True
        Me.DocRef_Sort_Enable_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DocRef_Sort_Enable_CheckBox.Location = New System.Drawing.Point(414, 695)
        Me.DocRef_Sort_Enable_CheckBox.Name = "DocRef_Sort_Enable_CheckBox"
        Me.DocRef_Sort_Enable_CheckBox.Size = New System.Drawing.Size(122, 20)
        Me.DocRef_Sort_Enable_CheckBox.TabIndex = 524
        Me.DocRef_Sort_Enable_CheckBox.Text = "Doc Ref Sort Enable"
        Me.DocRef_Sort_Enable_CheckBox.UseVisualStyleBackColor = True
        '
        'DecRefAdjHeight_CheckBox
        '
        Me.DecRefAdjHeight_CheckBox.AutoSize = True
        Me.DecRefAdjHeight_CheckBox.Location = New System.Drawing.Point(413, 674)
        Me.DecRefAdjHeight_CheckBox.Name = "DecRefAdjHeight_CheckBox"
        Me.DecRefAdjHeight_CheckBox.Size = New System.Drawing.Size(159, 20)
        Me.DecRefAdjHeight_CheckBox.TabIndex = 523
        Me.DecRefAdjHeight_CheckBox.Text = "Doc Ref Adj Hgt When Enter"
        Me.DecRefAdjHeight_CheckBox.UseVisualStyleBackColor = True
        '
        'Help_ALL_CheckBox1
        '
        Me.Help_ALL_CheckBox1.AutoSize = True
        Me.Help_ALL_CheckBox1.Location = New System.Drawing.Point(413, 655)
        Me.Help_ALL_CheckBox1.Name = "Help_ALL_CheckBox1"
        Me.Help_ALL_CheckBox1.Size = New System.Drawing.Size(165, 20)
        Me.Help_ALL_CheckBox1.TabIndex = 520
        Me.Help_ALL_CheckBox1.Text = "Document Ref Help ALL View"
        Me.Help_ALL_CheckBox1.UseVisualStyleBackColor = True
        '
        'Ref_TextBox_CheckBox
        '
        Me.Ref_TextBox_CheckBox.AutoSize = True
        Me.Ref_TextBox_CheckBox.Location = New System.Drawing.Point(415, 711)
        Me.Ref_TextBox_CheckBox.Name = "Ref_TextBox_CheckBox"
        Me.Ref_TextBox_CheckBox.Size = New System.Drawing.Size(139, 20)
        Me.Ref_TextBox_CheckBox.TabIndex = 521
        Me.Ref_TextBox_CheckBox.Text = "Unique Ref List  Activate"
        Me.Ref_TextBox_CheckBox.UseVisualStyleBackColor = True
        '
        'ReferenceHelp_CheckBox
        '
        Me.ReferenceHelp_CheckBox.AutoSize = True
        Me.ReferenceHelp_CheckBox.Checked = True
        Me.ReferenceHelp_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ReferenceHelp_CheckBox.Location = New System.Drawing.Point(415, 730)
        Me.ReferenceHelp_CheckBox.Name = "ReferenceHelp_CheckBox"
        Me.ReferenceHelp_CheckBox.Size = New System.Drawing.Size(129, 20)
        Me.ReferenceHelp_CheckBox.TabIndex = 522
        Me.ReferenceHelp_CheckBox.Text = "Reference Help/ Limit:"
        Me.ReferenceHelp_CheckBox.UseVisualStyleBackColor = True
        '
        'WidthIncrease_Button
        '
        Me.WidthIncrease_Button.AutoEllipsis = True
        Me.WidthIncrease_Button.BackColor = System.Drawing.Color.Yellow
        Me.WidthIncrease_Button.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.WidthIncrease_Button.Location = New System.Drawing.Point(176, 14)
        Me.WidthIncrease_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.WidthIncrease_Button.Name = "WidthIncrease_Button"
        Me.WidthIncrease_Button.Size = New System.Drawing.Size(192, 36)
        Me.WidthIncrease_Button.TabIndex = 481
        Me.WidthIncrease_Button.Text = "<----   Width Increase  --->"
        Me.WidthIncrease_Button.UseVisualStyleBackColor = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(384, 474)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(48, 16)
        Me.Label53.TabIndex = 519
        Me.Label53.Text = "Payment"
        '
        'De_PaymentSetupDataGridView1
        '
        Me.De_PaymentSetupDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_PaymentSetupDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.De_SetPay_Method, Me.De_SetPay_AcNo, Me.De_SetPay_AcName, Me.De_SetPay_ImgName})
        Me.De_PaymentSetupDataGridView1.Location = New System.Drawing.Point(384, 495)
        Me.De_PaymentSetupDataGridView1.Margin = New System.Windows.Forms.Padding(4)
        Me.De_PaymentSetupDataGridView1.Name = "De_PaymentSetupDataGridView1"
        Me.De_PaymentSetupDataGridView1.RowHeadersVisible = False
        Me.De_PaymentSetupDataGridView1.Size = New System.Drawing.Size(343, 126)
        Me.De_PaymentSetupDataGridView1.TabIndex = 518
        '
        'De_SetPay_Method
        '
        Me.De_SetPay_Method.HeaderText = "Method"
        Me.De_SetPay_Method.Name = "De_SetPay_Method"
        Me.De_SetPay_Method.Width = 180
        '
        'De_SetPay_AcNo
        '
        Me.De_SetPay_AcNo.HeaderText = "AcNo"
        Me.De_SetPay_AcNo.Name = "De_SetPay_AcNo"
        '
        'De_SetPay_AcName
        '
        Me.De_SetPay_AcName.HeaderText = "AcName"
        Me.De_SetPay_AcName.Name = "De_SetPay_AcName"
        Me.De_SetPay_AcName.ReadOnly = True
        '
        'De_SetPay_ImgName
        '
        Me.De_SetPay_ImgName.HeaderText = "Image"
        Me.De_SetPay_ImgName.Name = "De_SetPay_ImgName"
        '
        'DownBtn_CB
        '
        Me.DownBtn_CB.AutoSize = True
        Me.DownBtn_CB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownBtn_CB.Location = New System.Drawing.Point(433, 315)
        Me.DownBtn_CB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DownBtn_CB.Name = "DownBtn_CB"
        Me.DownBtn_CB.Size = New System.Drawing.Size(109, 17)
        Me.DownBtn_CB.TabIndex = 517
        Me.DownBtn_CB.Text = "DOWN BUTTON"
        Me.DownBtn_CB.UseVisualStyleBackColor = True
        '
        'WithOutFinancialControl_TB
        '
        Me.WithOutFinancialControl_TB.AutoSize = True
        Me.WithOutFinancialControl_TB.Location = New System.Drawing.Point(671, 239)
        Me.WithOutFinancialControl_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.WithOutFinancialControl_TB.Name = "WithOutFinancialControl_TB"
        Me.WithOutFinancialControl_TB.Size = New System.Drawing.Size(233, 20)
        Me.WithOutFinancialControl_TB.TabIndex = 516
        Me.WithOutFinancialControl_TB.Text = "Report View With Out Financial Year Control"
        Me.WithOutFinancialControl_TB.UseVisualStyleBackColor = True
        '
        'AlbumSize_DG
        '
        Me.AlbumSize_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AlbumSize_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AS_Short, Me.AS_Size})
        Me.AlbumSize_DG.Location = New System.Drawing.Point(15, 324)
        Me.AlbumSize_DG.Margin = New System.Windows.Forms.Padding(4)
        Me.AlbumSize_DG.Name = "AlbumSize_DG"
        Me.AlbumSize_DG.Size = New System.Drawing.Size(345, 386)
        Me.AlbumSize_DG.TabIndex = 515
        '
        'AS_Short
        '
        Me.AS_Short.HeaderText = "Short"
        Me.AS_Short.Name = "AS_Short"
        '
        'AS_Size
        '
        Me.AS_Size.HeaderText = "Size"
        Me.AS_Size.Name = "AS_Size"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(11, 293)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(56, 16)
        Me.Label35.TabIndex = 514
        Me.Label35.Text = "AlbumSize"
        '
        'ST_Exempted_Sale
        '
        Me.ST_Exempted_Sale.AutoSize = True
        Me.ST_Exempted_Sale.ForeColor = System.Drawing.Color.DarkBlue
        Me.ST_Exempted_Sale.Location = New System.Drawing.Point(503, 247)
        Me.ST_Exempted_Sale.Margin = New System.Windows.Forms.Padding(4)
        Me.ST_Exempted_Sale.Name = "ST_Exempted_Sale"
        Me.ST_Exempted_Sale.Size = New System.Drawing.Size(98, 20)
        Me.ST_Exempted_Sale.TabIndex = 513
        Me.ST_Exempted_Sale.TabStop = False
        Me.ST_Exempted_Sale.Text = "Tax Exempted "
        Me.ST_Exempted_Sale.UseVisualStyleBackColor = True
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
        Me.De_StockNoDisplay_GB.Location = New System.Drawing.Point(1124, 230)
        Me.De_StockNoDisplay_GB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_StockNoDisplay_GB.Name = "De_StockNoDisplay_GB"
        Me.De_StockNoDisplay_GB.Padding = New System.Windows.Forms.Padding(4)
        Me.De_StockNoDisplay_GB.Size = New System.Drawing.Size(591, 257)
        Me.De_StockNoDisplay_GB.TabIndex = 512
        Me.De_StockNoDisplay_GB.TabStop = False
        Me.De_StockNoDisplay_GB.Text = "Stock View Control"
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
        'Custom_Option12
        '
        Me.Custom_Option12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Custom_Option12.FormattingEnabled = True
        Me.Custom_Option12.Location = New System.Drawing.Point(372, 166)
        Me.Custom_Option12.Margin = New System.Windows.Forms.Padding(4)
        Me.Custom_Option12.Name = "Custom_Option12"
        Me.Custom_Option12.Size = New System.Drawing.Size(208, 24)
        Me.Custom_Option12.TabIndex = 476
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
        'DualBackColor_CB
        '
        Me.DualBackColor_CB.BackColor = System.Drawing.Color.LightCyan
        Me.DualBackColor_CB.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.DualBackColor_CB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DualBackColor_CB.FormattingEnabled = True
        Me.DualBackColor_CB.Items.AddRange(New Object() {"#000000", "#000080", "#00008B", "#0000CD", "#0000EE", "#0000FF", "#006400", "#00688B", "#008000", "#008080", "#00868B", "#008B00", "#008B45", "#008B8B", "#009ACD", "#00B2EE", "#00BFFF", "#00C5CD", "#00C78C", "#00C957", "#00CD00", "#00CD66", "#00CDCD", "#00CED1", "#00E5EE", "#00EE00", "#00EE76", "#00EEEE", "#00F5FF", "#00FA9A", "#00FF00", "#00FF7F", "#00FFFF", "#030303", "#03A89E", "#050505", "#080808", "#0A0A0A", "#0D0D0D", "#0F0F0F", "#104E8B", "#121212", "#141414", "#171717", "#1874CD", "#191970", "#1A1A1A", "#1C1C1C", "#1C86EE", "#1E1E1E", "#1E90FF", "#1F1F1F", "#20B2AA", "#212121", "#228B22", "#242424", "#262626", "#27408B", "#282828", "#292421", "#292929", "#2B2B2B", "#2E2E2E", "#2E8B57", "#2F4F4F", "#303030", "#308014", "#32CD32", "#333333", "#33A1C9", "#363636", "#36648B", "#383838", "#388E8E", "#3A5FCD", "#3B3B3B", "#3CB371", "#3D3D3D", "#3D59AB", "#3D9140", "#404040", "#40E0D0", "#4169E1", "#424242", "#436EEE", "#43CD80", "#454545", "#458B00", "#458B74", "#4682B4", "#473C8B", "#474747", "#483D8B", "#4876FF", "#48D1CC", "#4A4A4A", "#4A708B", "#4B0082", "#4D4D4D", "#4EEE94", "#4F4F4F", "#4F94CD", "#515151", "#525252", "#528B8B", "#53868B", "#545454", "#548B54", "#54FF9F", "#551A8B", "#555555", "#556B2F", "#575757", "#595959", "#5B5B5B", "#5C5C5C", "#5CACEE", "#5D478B", "#5E2612", "#5E5E5E", "#5F9EA0", "#607B8B", "#616161", "#636363", "#63B8FF", "#6495ED", "#666666", "#668B8B", "#66CD00", "#66CDAA", "#68228B", "#68838B", "#6959CD", "#696969", "#696969", "#698B22", "#698B69", "#6A5ACD", "#6B6B6B", "#6B8E23", "#6C7B8B", "#6CA6CD", "#6E6E6E", "#6E7B8B", "#6E8B3D", "#707070", "#708090", "#7171C6", "#71C671", "#737373", "#757575", "#76EE00", "#76EEC6", "#778899", "#787878", "#79CDCD", "#7A378B", "#7A67EE", "#7A7A7A", "#7A8B8B", "#7AC5CD", "#7B68EE", "#7CCD7C", "#7CFC00", "#7D26CD", "#7D7D7D", "#7D9EC0", "#7EC0EE", "#7F7F7F", "#7FFF00", "#7FFFD4", "#800000", "#800080", "#808000", "#808069", "#808080", "#808A87", "#828282", "#836FFF", "#838B83", "#838B8B", "#8470FF", "#848484", "#858585", "#872657", "#878787", "#87CEEB", "#87CEFA", "#87CEFF", "#8968CD", "#8A2BE2", "#8A3324", "#8A360F", "#8A8A8A", "#8B0000", "#8B008B", "#8B0A50", "#8B1A1A", "#8B1C62", "#8B2252", "#8B2323", "#8B2500", "#8B3626", "#8B3A3A", "#8B3A62", "#8B3E2F", "#8B4500", "#8B4513", "#8B4726", "#8B475D", "#8B4789", "#8B4C39", "#8B5742", "#8B5A00", "#8B5A2B", "#8B5F65", "#8B636C", "#8B6508", "#8B668B", "#8B6914", "#8B6969", "#8B7355", "#8B7500", "#8B7765", "#8B795E", "#8B7B8B", "#8B7D6B", "#8B7D7B", "#8B7E66", "#8B814C", "#8B8378", "#8B8386", "#8B864E", "#8B8682", "#8B8878", "#8B8970", "#8B8989", "#8B8B00", "#8B8B7A", "#8B8B83", "#8C8C8C", "#8DB6CD", "#8DEEEE", "#8E388E", "#8E8E38", "#8E8E8E", "#8EE5EE", "#8F8F8F", "#8FBC8F", "#90EE90", "#912CEE", "#919191", "#9370DB", "#9400D3", "#949494", "#969696", "#96CDCD", "#97FFFF", "#98F5FF", "#98FB98", "#9932CC", "#999999", "#9A32CD", "#9AC0CD", "#9ACD32", "#9AFF9A", "#9B30FF", "#9BCD9B", "#9C661F", "#9C9C9C", "#9E9E9E", "#9F79EE", "#9FB6CD", "#A0522D", "#A1A1A1", "#A2B5CD", "#A2CD5A", "#A3A3A3", "#A4D3EE", "#A52A2A", "#A6A6A6", "#A8A8A8", "#A9A9A9", "#AAAAAA", "#AB82FF", "#ABABAB", "#ADADAD", "#ADD8E6", "#ADFF2F", "#AEEEEE", "#B0171F", "#B0B0B0", "#B0C4DE", "#B0E0E6", "#B0E2FF", "#B22222", "#B23AEE", "#B2DFEE", "#B3B3B3", "#B3EE3A", "#B452CD", "#B4CDCD", "#B4EEB4", "#B5B5B5", "#B7B7B7", "#B8860B", "#B8B8B8", "#B9D3EE", "#BA55D3", "#BABABA", "#BBFFFF", "#BC8F8F", "#BCD2EE", "#BCEE68", "#BDB76B", "#BDBDBD", "#BDFCC9", "#BF3EFF", "#BFBFBF", "#BFEFFF", "#C0C0C0", "#C0FF3E", "#C1C1C1", "#C1CDC1", "#C1CDCD", "#C1FFC1", "#C2C2C2", "#C4C4C4", "#C5C1AA", "#C67171", "#C6E2FF", "#C71585", "#C76114", "#C7C7C7", "#C9C9C9", "#CAE1FF", "#CAFF70", "#CCCCCC", "#CD0000", "#CD00CD", "#CD1076", "#CD2626", "#CD2990", "#CD3278", "#CD3333", "#CD3700", "#CD4F39", "#CD5555", "#CD5B45", "#CD5C5C", "#CD6090", "#CD6600", "#CD661D", "#CD6839", "#CD6889", "#CD69C9", "#CD7054", "#CD8162", "#CD8500", "#CD853F", "#CD8C95", "#CD919E", "#CD950C", "#CD96CD", "#CD9B1D", "#CD9B9B", "#CDAA7D", "#CDAD00", "#CDAF95", "#CDB38B", "#CDB5CD", "#CDB79E", "#CDB7B5", "#CDBA96", "#CDBE70", "#CDC0B0", "#CDC1C5", "#CDC5BF", "#CDC673", "#CDC8B1", "#CDC9A5", "#CDC9C9", "#CDCD00", "#CDCDB4", "#CDCDC1", "#CFCFCF", "#D02090", "#D15FEE", "#D1D1D1", "#D1EEEE", "#D2691E", "#D2B48C", "#D3D3D3", "#D4D4D4", "#D6D6D6", "#D8BFD8", "#D9D9D9", "#DA70D6", "#DAA520", "#DB7093", "#DBDBDB", "#DC143C", "#DCDCDC", "#DDA0DD", "#DEB887", "#DEDEDE", "#E066FF", "#E0E0E0", "#E0EEE0", "#E0EEEE", "#E0FFFF", "#E3A869", "#E3CF57", "#E3E3E3", "#E5E5E5", "#E6E6FA", "#E8E8E8", "#E9967A", "#EAEAEA", "#EBEBEB", "#ED9121", "#EDEDED", "#EE0000", "#EE00EE", "#EE1289", "#EE2C2C", "#EE30A7", "#EE3A8C", "#EE3B3B", "#EE4000", "#EE5C42", "#EE6363", "#EE6A50", "#EE6AA7", "#EE7600", "#EE7621", "#EE7942", "#EE799F", "#EE7AE9", "#EE8262", "#EE82EE", "#EE9572", "#EE9A00", "#EE9A49", "#EEA2AD", "#EEA9B8", "#EEAD0E", "#EEAEEE", "#EEB422", "#EEB4B4", "#EEC591", "#EEC900", "#EECBAD", "#EECFA1", "#EED2EE", "#EED5B7", "#EED5D2", "#EED8AE", "#EEDC82", "#EEDFCC", "#EEE0E5", "#EEE5DE", "#EEE685", "#EEE8AA", "#EEE8CD", "#EEE9BF", "#EEE9E9", "#EEEE00", "#EEEED1", "#EEEEE0", "#F08080", "#F0E68C", "#F0F0F0", "#F0F8FF", "#F0FFF0", "#F0FFFF", "#F2F2F2", "#F4A460", "#F4F4F4", "#F5DEB3", "#F5F5DC", "#F5F5F5", "#F5F5F5", "#F5FFFA", "#F7F7F7", "#F8F8FF", "#FA8072", "#FAEBD7", "#FAF0E6", "#FAFAD2", "#FAFAFA", "#FCE6C9", "#FCFCFC", "#FDF5E6", "#FF0000", "#FF00FF", "#FF1493", "#FF3030", "#FF34B3", "#FF3E96", "#FF4040", "#FF4500", "#FF6103", "#FF6347", "#FF69B4", "#FF6A6A", "#FF6EB4", "#FF7256", "#FF7D40", "#FF7F00", "#FF7F24", "#FF7F50", "#FF8000", "#FF8247", "#FF82AB", "#FF83FA", "#FF8C00", "#FF8C69", "#FF9912", "#FFA07A", "#FFA500", "#FFA54F", "#FFAEB9", "#FFB5C5", "#FFB6C1", "#FFB90F", "#FFBBFF", "#FFC0CB", "#FFC125", "#FFC1C1", "#FFD39B", "#FFD700", "#FFDAB9", "#FFDEAD", "#FFE1FF", "#FFE4B5", "#FFE4C4", "#FFE4E1", "#FFE7BA", "#FFEBCD", "#FFEC8B", "#FFEFD5", "#FFEFDB", "#FFF0F5", "#FFF5EE", "#FFF68F", "#FFF8DC", "#FFFACD", "#FFFAF0", "#FFFAFA", "#FFFF00", "#FFFFE0", "#FFFFF0", "#FFFFFF"})
        Me.DualBackColor_CB.Location = New System.Drawing.Point(647, 625)
        Me.DualBackColor_CB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DualBackColor_CB.Name = "DualBackColor_CB"
        Me.DualBackColor_CB.Size = New System.Drawing.Size(73, 21)
        Me.DualBackColor_CB.TabIndex = 511
        Me.DualBackColor_CB.Text = "#F5F5F5"
        '
        'DualColorRow_CheckBox
        '
        Me.DualColorRow_CheckBox.AutoSize = True
        Me.DualColorRow_CheckBox.Location = New System.Drawing.Point(497, 628)
        Me.DualColorRow_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DualColorRow_CheckBox.Name = "DualColorRow_CheckBox"
        Me.DualColorRow_CheckBox.Size = New System.Drawing.Size(102, 20)
        Me.DualColorRow_CheckBox.TabIndex = 510
        Me.DualColorRow_CheckBox.TabStop = False
        Me.DualColorRow_CheckBox.Tag = ""
        Me.DualColorRow_CheckBox.Text = "Dual Color Row"
        Me.DualColorRow_CheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Tomato
        Me.GroupBox7.Controls.Add(Me.UnitComboBox)
        Me.GroupBox7.Controls.Add(Me.HSNBaseNotBarcode_CheckBox)
        Me.GroupBox7.Controls.Add(Me.Default_HSN2nd)
        Me.GroupBox7.Controls.Add(Me.Multi_HSN_CB)
        Me.GroupBox7.Controls.Add(Me.GrP_TCS_Setting)
        Me.GroupBox7.Controls.Add(Me.WgtPerKg_ComboBox)
        Me.GroupBox7.Controls.Add(Me.De_WgtQtyField1_Help_CheckBox)
        Me.GroupBox7.Controls.Add(Me.De_ShowPriceSelection_CheckBox)
        Me.GroupBox7.Controls.Add(Me.De_Free_Item_CheckBox)
        Me.GroupBox7.Controls.Add(Me.De_Composite_Invoice_CB)
        Me.GroupBox7.Controls.Add(Me.De_Rev_Ext_Tax_TextBox)
        Me.GroupBox7.Controls.Add(Me.De_PriceDefault_LB)
        Me.GroupBox7.Controls.Add(Me.De_PriceDefault_ComboBox)
        Me.GroupBox7.Controls.Add(Me.De_PriceIncludedTax_CB)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.De_RateHelp_CheckBox1)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.De_TariffASHSN_CheckBox1)
        Me.GroupBox7.Controls.Add(Me.UQC_ComboBox)
        Me.GroupBox7.Controls.Add(Me.GST_CheckBox)
        Me.GroupBox7.Controls.Add(Me.HSNBaseInvoice_CheckBox)
        Me.GroupBox7.Location = New System.Drawing.Point(830, 486)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Size = New System.Drawing.Size(636, 203)
        Me.GroupBox7.TabIndex = 503
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Template"
        '
        'UnitComboBox
        '
        Me.UnitComboBox.FormattingEnabled = True
        Me.UnitComboBox.Items.AddRange(New Object() {"BAG", "BGS", "BKL", "BOU", "BOX", "BTL", "BUN", "CBM", "CCM", "CIN", "CMS", "CQM", "CTN", "DOZ", "DRM", "FTS", "GGR", "GMS", "GRS", "GYD", "HKS", "INC", "KGS", "KLR", "KME", "LBS", "LOT", "LTR", "MGS", "MTR", "MTS", "NOS", "ODD", "OTH", "PAC", "PCS", "PRS", "QTL", "ROL", "SDM", "SET", "SHT", "SQF", "SQI", "SQM", "SQY", "TBS", "THD", "TOL", "TON", "TUB", "UGS", "UNT", "VLS", "YDS"})
        Me.UnitComboBox.Location = New System.Drawing.Point(127, 146)
        Me.UnitComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UnitComboBox.Name = "UnitComboBox"
        Me.UnitComboBox.Size = New System.Drawing.Size(76, 24)
        Me.UnitComboBox.Sorted = True
        Me.UnitComboBox.TabIndex = 463
        Me.UnitComboBox.Text = "NOS"
        '
        'HSNBaseNotBarcode_CheckBox
        '
        Me.HSNBaseNotBarcode_CheckBox.AutoSize = True
        Me.HSNBaseNotBarcode_CheckBox.Location = New System.Drawing.Point(173, 177)
        Me.HSNBaseNotBarcode_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.HSNBaseNotBarcode_CheckBox.Name = "HSNBaseNotBarcode_CheckBox"
        Me.HSNBaseNotBarcode_CheckBox.Size = New System.Drawing.Size(138, 20)
        Me.HSNBaseNotBarcode_CheckBox.TabIndex = 462
        Me.HSNBaseNotBarcode_CheckBox.Text = "HSN Base Not Barcode"
        Me.HSNBaseNotBarcode_CheckBox.UseVisualStyleBackColor = True
        '
        'Default_HSN2nd
        '
        Me.Default_HSN2nd.AutoSize = True
        Me.Default_HSN2nd.Location = New System.Drawing.Point(496, 46)
        Me.Default_HSN2nd.Margin = New System.Windows.Forms.Padding(4)
        Me.Default_HSN2nd.Name = "Default_HSN2nd"
        Me.Default_HSN2nd.Size = New System.Drawing.Size(100, 20)
        Me.Default_HSN2nd.TabIndex = 440
        Me.Default_HSN2nd.Text = "Defalult 2ndHsn"
        Me.Default_HSN2nd.UseVisualStyleBackColor = True
        '
        'Multi_HSN_CB
        '
        Me.Multi_HSN_CB.AutoSize = True
        Me.Multi_HSN_CB.Location = New System.Drawing.Point(527, 17)
        Me.Multi_HSN_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.Multi_HSN_CB.Name = "Multi_HSN_CB"
        Me.Multi_HSN_CB.Size = New System.Drawing.Size(74, 20)
        Me.Multi_HSN_CB.TabIndex = 439
        Me.Multi_HSN_CB.Text = "Multi-HSN"
        Me.Multi_HSN_CB.UseVisualStyleBackColor = True
        '
        'GrP_TCS_Setting
        '
        Me.GrP_TCS_Setting.Controls.Add(Me.TCS_Percent_2_TB)
        Me.GrP_TCS_Setting.Controls.Add(Me.Label229)
        Me.GrP_TCS_Setting.Controls.Add(Me.TCS_Aadr_Link)
        Me.GrP_TCS_Setting.Controls.Add(Me.Label228)
        Me.GrP_TCS_Setting.Controls.Add(Me.TCS_PAN_Link)
        Me.GrP_TCS_Setting.Controls.Add(Me.Label227)
        Me.GrP_TCS_Setting.Controls.Add(Me.TCS_Percent_TB)
        Me.GrP_TCS_Setting.Controls.Add(Me.Label226)
        Me.GrP_TCS_Setting.Controls.Add(Me.TCS_AC_Head)
        Me.GrP_TCS_Setting.Controls.Add(Me.Label225)
        Me.GrP_TCS_Setting.Controls.Add(Me.TCS_CheckBox)
        Me.GrP_TCS_Setting.Location = New System.Drawing.Point(387, 73)
        Me.GrP_TCS_Setting.Margin = New System.Windows.Forms.Padding(4)
        Me.GrP_TCS_Setting.Name = "GrP_TCS_Setting"
        Me.GrP_TCS_Setting.Padding = New System.Windows.Forms.Padding(4)
        Me.GrP_TCS_Setting.Size = New System.Drawing.Size(237, 105)
        Me.GrP_TCS_Setting.TabIndex = 438
        Me.GrP_TCS_Setting.TabStop = False
        Me.GrP_TCS_Setting.Text = "TCS"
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
    End Sub

End Class
