Partial Class eInvoice
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()

        TaxcSettingGroupBox2.Controls.Add(Me.Tax06CB)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax06_Variable)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax06ComboBox)
        TaxcSettingGroupBox2.Controls.Add(Me.TaxName_05)
        TaxcSettingGroupBox2.Controls.Add(Me.TaxName_04)
        TaxcSettingGroupBox2.Controls.Add(Me.TaxName_03)
        TaxcSettingGroupBox2.Controls.Add(Me.TaxName_02)
        TaxcSettingGroupBox2.Controls.Add(Me.TaxName_01)
        TaxcSettingGroupBox2.Controls.Add(Me.TaxName_5)
        TaxcSettingGroupBox2.Controls.Add(Me.TaxName_4)
        TaxcSettingGroupBox2.Controls.Add(Me.TaxName_3)
        TaxcSettingGroupBox2.Controls.Add(Me.TaxName_2)
        TaxcSettingGroupBox2.Controls.Add(Me.TaxName_1)
        TaxcSettingGroupBox2.Controls.Add(Me.Label70)
        TaxcSettingGroupBox2.Controls.Add(Me.TaxMethod_CB)
        TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer05)
        TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer04)
        TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer03)
        TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer02)
        TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer01)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax05_Priority)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax05CB)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax05_Variable)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax05Percent)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax05ComboBox)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax04_Priority)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax04CB)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax04_Variable)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax04Percent)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax04ComboBox)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax03_Priority)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax03CB)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax03_Variable)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax03Percent)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax03ComboBox)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax02_Priority)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax02CB)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax02_Variable)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax02Percent)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax02ComboBox)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax01_Priority)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax01CB)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax01_Variable)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax01Percent)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax01ComboBox)
        TaxcSettingGroupBox2.Controls.Add(Me.Qty_Tax_CheckBox)
        TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer5)
        TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer4)
        TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer3)
        TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer2)
        TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer1)
        TaxcSettingGroupBox2.Controls.Add(Me.ST_GST_Variable_RB)
        TaxcSettingGroupBox2.Controls.Add(Me.ST_GST_Fixed_RB)
        TaxcSettingGroupBox2.Controls.Add(Me.Help_TaxSetting_Button5)
        TaxcSettingGroupBox2.Controls.Add(Me.Label71)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax5_Priority)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax4_Priority)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax3_Priority)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax2_Priority)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax1_Priority)
        TaxcSettingGroupBox2.Controls.Add(Me.DTU_ALL_DataGridView)
        TaxcSettingGroupBox2.Controls.Add(Me.MasterTaxDataGridView1)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax5CB)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax4CB)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax3CB)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax2CB)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax1CB)
        TaxcSettingGroupBox2.Controls.Add(Me.TaxSettingDataGridView)
        TaxcSettingGroupBox2.Controls.Add(Me.CloseButton_TaxSetting)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax3_Variable)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax5_Variable)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax5Percent)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax5ComboBox)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax4_Variable)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax4Percent)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax4ComboBox)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax3Percent)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax3ComboBox)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax2_Variable)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax2Percent)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax2ComboBox)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax1_Variable)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax1Percent)
        TaxcSettingGroupBox2.Controls.Add(Me.Tax1ComboBox)
        TaxcSettingGroupBox2.Location = New System.Drawing.Point(35, 36)
        TaxcSettingGroupBox2.Name = "TaxcSettingGroupBox2"
        TaxcSettingGroupBox2.Size = New System.Drawing.Size(1068, 542)
        TaxcSettingGroupBox2.TabIndex = 522
        TaxcSettingGroupBox2.TabStop = False
        TaxcSettingGroupBox2.Text = "Tax Setting"
        '
        'TaxLabel_Change
        '
        TaxLabel_Change.AutoSize = True
        TaxLabel_Change.Location = New System.Drawing.Point(672, 12)
        TaxLabel_Change.Name = "TaxLabel_Change"
        TaxLabel_Change.Size = New System.Drawing.Size(62, 16)
        TaxLabel_Change.TabIndex = 422
        TaxLabel_Change.Text = "N0 Change"
        '
        'TempDataGridView1
        '
        TempDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        TempDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AColumn1, Me.BColumn1})
        TempDataGridView1.Location = New System.Drawing.Point(925, 456)
        TempDataGridView1.Name = "TempDataGridView1"
        TempDataGridView1.RowTemplate.Height = 24
        TempDataGridView1.Size = New System.Drawing.Size(121, 77)
        TempDataGridView1.TabIndex = 421
        '
        'AColumn1
        '
        AColumn1.HeaderText = "Column1"
        AColumn1.Name = "AColumn1"
        '
        'BColumn1
        '
        BColumn1.HeaderText = "Column1"
        BColumn1.Name = "BColumn1"
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.Location = New System.Drawing.Point(748, 62)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(48, 16)
        Label56.TabIndex = 420
        Label56.Text = "Fixed %"
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Location = New System.Drawing.Point(491, 63)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(46, 16)
        Label62.TabIndex = 419
        Label62.Text = "Formula"
        '
        'Label66
        '
        Label66.AutoSize = True
        Label66.Location = New System.Drawing.Point(195, 63)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(138, 16)
        Label66.TabIndex = 418
        Label66.Text = "A/c No  &&      Name Posting "
        '
        'Label67
        '
        Label67.AutoSize = True
        Label67.Location = New System.Drawing.Point(7, 63)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(75, 16)
        Label67.TabIndex = 417
        Label67.Text = "Item DB Name"
        '
        'TextCommPer07
        '
        TextCommPer07.Location = New System.Drawing.Point(875, 269)
        TextCommPer07.Name = "TextCommPer07"
        TextCommPer07.ReadOnly = True
        TextCommPer07.Size = New System.Drawing.Size(45, 22)
        TextCommPer07.TabIndex = 416
        '
        'TextCommPer06
        '
        TextCommPer06.Location = New System.Drawing.Point(875, 240)
        TextCommPer06.Name = "TextCommPer06"
        TextCommPer06.ReadOnly = True
        TextCommPer06.Size = New System.Drawing.Size(45, 22)
        TextCommPer06.TabIndex = 415
        '
        'Tax07Percent
        '
        Tax07Percent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax07Percent.Enabled = False
        Tax07Percent.FormattingEnabled = True
        Tax07Percent.Items.AddRange(New Object() {"VAT", "CST"})
        Tax07Percent.Location = New System.Drawing.Point(755, 271)
        Tax07Percent.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax07Percent.Name = "Tax07Percent"
        Tax07Percent.Size = New System.Drawing.Size(44, 24)
        Tax07Percent.TabIndex = 414
        Tax07Percent.Text = "5"
        '
        'Tax06Percent
        '
        Tax06Percent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax06Percent.Enabled = False
        Tax06Percent.FormattingEnabled = True
        Tax06Percent.Items.AddRange(New Object() {"VAT", "CST"})
        Tax06Percent.Location = New System.Drawing.Point(755, 240)
        Tax06Percent.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax06Percent.Name = "Tax06Percent"
        Tax06Percent.Size = New System.Drawing.Size(44, 24)
        Tax06Percent.TabIndex = 413
        Tax06Percent.Text = "5"
        '
        'TaxName_07
        '
        TaxName_07.Enabled = False
        TaxName_07.Location = New System.Drawing.Point(8, 269)
        TaxName_07.Name = "TaxName_07"
        TaxName_07.ReadOnly = True
        TaxName_07.Size = New System.Drawing.Size(180, 22)
        TaxName_07.TabIndex = 412
        TaxName_07.Text = "State_Cess_Nonadvol_Amount"
        '
        'Tax07_Priority
        '
        Tax07_Priority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax07_Priority.Enabled = False
        Tax07_Priority.FormattingEnabled = True
        Tax07_Priority.Items.AddRange(New Object() {"VAT", "CST"})
        Tax07_Priority.Location = New System.Drawing.Point(422, 270)
        Tax07_Priority.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax07_Priority.Name = "Tax07_Priority"
        Tax07_Priority.Size = New System.Drawing.Size(44, 24)
        Tax07_Priority.TabIndex = 411
        Tax07_Priority.Text = "1"
        '
        'Tax07CB
        '
        Tax07CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax07CB.Enabled = False
        Tax07CB.FormattingEnabled = True
        Tax07CB.Items.AddRange(New Object() {"VAT", "CST"})
        Tax07CB.Location = New System.Drawing.Point(193, 267)
        Tax07CB.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax07CB.Name = "Tax07CB"
        Tax07CB.Size = New System.Drawing.Size(67, 24)
        Tax07CB.TabIndex = 410
        '
        'Tax07_Variable
        '
        Tax07_Variable.Enabled = False
        Tax07_Variable.Location = New System.Drawing.Point(490, 268)
        Tax07_Variable.Name = "Tax07_Variable"
        Tax07_Variable.Size = New System.Drawing.Size(244, 22)
        Tax07_Variable.TabIndex = 409
        Tax07_Variable.Text = "Total_Amount"
        '
        'Tax07ComboBox
        '
        Tax07ComboBox.Enabled = False
        Tax07ComboBox.FormattingEnabled = True
        Tax07ComboBox.Items.AddRange(New Object() {"VAT", "CST"})
        Tax07ComboBox.Location = New System.Drawing.Point(266, 267)
        Tax07ComboBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax07ComboBox.Name = "Tax07ComboBox"
        Tax07ComboBox.Size = New System.Drawing.Size(137, 24)
        Tax07ComboBox.TabIndex = 408
        '
        'TaxName_06
        '
        TaxName_06.Enabled = False
        TaxName_06.Location = New System.Drawing.Point(8, 239)
        TaxName_06.Name = "TaxName_06"
        TaxName_06.ReadOnly = True
        TaxName_06.Size = New System.Drawing.Size(180, 22)
        TaxName_06.TabIndex = 407
        TaxName_06.Text = "Cess_Nonadvol_Amount"
        '
        'Tax06_Priority
        '
        Tax06_Priority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax06_Priority.Enabled = False
        Tax06_Priority.FormattingEnabled = True
        Tax06_Priority.Items.AddRange(New Object() {"VAT", "CST"})
        Tax06_Priority.Location = New System.Drawing.Point(422, 240)
        Tax06_Priority.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax06_Priority.Name = "Tax06_Priority"
        Tax06_Priority.Size = New System.Drawing.Size(44, 24)
        Tax06_Priority.TabIndex = 406
        Tax06_Priority.Text = "1"
        '
        'Tax06CB
        '
        Tax06CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax06CB.Enabled = False
        Tax06CB.FormattingEnabled = True
        Tax06CB.Items.AddRange(New Object() {"VAT", "CST"})
        Tax06CB.Location = New System.Drawing.Point(193, 237)
        Tax06CB.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax06CB.Name = "Tax06CB"
        Tax06CB.Size = New System.Drawing.Size(67, 24)
        Tax06CB.TabIndex = 405
        '
        'Tax06_Variable
        '
        Tax06_Variable.Enabled = False
        Tax06_Variable.Location = New System.Drawing.Point(490, 238)
        Tax06_Variable.Name = "Tax06_Variable"
        Tax06_Variable.Size = New System.Drawing.Size(244, 22)
        Tax06_Variable.TabIndex = 404
        Tax06_Variable.Text = "Total_Amount"
        '
        'Tax06ComboBox
        '
        Tax06ComboBox.Enabled = False
        Tax06ComboBox.FormattingEnabled = True
        Tax06ComboBox.Items.AddRange(New Object() {"VAT", "CST"})
        Tax06ComboBox.Location = New System.Drawing.Point(266, 237)
        Tax06ComboBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax06ComboBox.Name = "Tax06ComboBox"
        Tax06ComboBox.Size = New System.Drawing.Size(137, 24)
        Tax06ComboBox.TabIndex = 403
        '
        'TaxName_05
        '
        TaxName_05.Enabled = False
        TaxName_05.Location = New System.Drawing.Point(8, 211)
        TaxName_05.Name = "TaxName_05"
        TaxName_05.ReadOnly = True
        TaxName_05.Size = New System.Drawing.Size(180, 22)
        TaxName_05.TabIndex = 402
        TaxName_05.Text = "State_Cess_Amount"
        '
        'TaxName_04
        '
        TaxName_04.Enabled = False
        TaxName_04.Location = New System.Drawing.Point(6, 180)
        TaxName_04.Name = "TaxName_04"
        TaxName_04.ReadOnly = True
        TaxName_04.Size = New System.Drawing.Size(180, 22)
        TaxName_04.TabIndex = 401
        TaxName_04.Text = "Cess_Amount"
        '
        'TaxName_03
        '
        TaxName_03.Enabled = False
        TaxName_03.Location = New System.Drawing.Point(6, 149)
        TaxName_03.Name = "TaxName_03"
        TaxName_03.ReadOnly = True
        TaxName_03.Size = New System.Drawing.Size(180, 22)
        TaxName_03.TabIndex = 400
        TaxName_03.Text = "Igst_Amount"
        '
        'TaxName_02
        '
        TaxName_02.Enabled = False
        TaxName_02.Location = New System.Drawing.Point(6, 120)
        TaxName_02.Name = "TaxName_02"
        TaxName_02.ReadOnly = True
        TaxName_02.Size = New System.Drawing.Size(180, 22)
        TaxName_02.TabIndex = 399
        TaxName_02.Text = "Sgst_Amount"
        '
        'TaxName_01
        '
        TaxName_01.Enabled = False
        TaxName_01.Location = New System.Drawing.Point(6, 87)
        TaxName_01.Name = "TaxName_01"
        TaxName_01.ReadOnly = True
        TaxName_01.Size = New System.Drawing.Size(180, 22)
        TaxName_01.TabIndex = 398
        TaxName_01.Text = "Cgst_Amount"
        '
        'TaxName_5
        '
        TaxName_5.Enabled = False
        TaxName_5.Location = New System.Drawing.Point(10, 422)
        TaxName_5.Name = "TaxName_5"
        TaxName_5.ReadOnly = True
        TaxName_5.Size = New System.Drawing.Size(180, 22)
        TaxName_5.TabIndex = 397
        TaxName_5.Text = "Tax5"
        '
        'TaxName_4
        '
        TaxName_4.Enabled = False
        TaxName_4.Location = New System.Drawing.Point(10, 397)
        TaxName_4.Name = "TaxName_4"
        TaxName_4.ReadOnly = True
        TaxName_4.Size = New System.Drawing.Size(180, 22)
        TaxName_4.TabIndex = 396
        TaxName_4.Text = "Tax4"
        '
        'TaxName_3
        '
        TaxName_3.Enabled = False
        TaxName_3.Location = New System.Drawing.Point(10, 367)
        TaxName_3.Name = "TaxName_3"
        TaxName_3.ReadOnly = True
        TaxName_3.Size = New System.Drawing.Size(180, 22)
        TaxName_3.TabIndex = 395
        TaxName_3.Text = "Tax3"
        '
        'TaxName_2
        '
        TaxName_2.Enabled = False
        TaxName_2.Location = New System.Drawing.Point(10, 340)
        TaxName_2.Name = "TaxName_2"
        TaxName_2.ReadOnly = True
        TaxName_2.Size = New System.Drawing.Size(180, 22)
        TaxName_2.TabIndex = 394
        TaxName_2.Text = "Tax2"
        '
        'TaxName_1
        '
        TaxName_1.Enabled = False
        TaxName_1.Location = New System.Drawing.Point(10, 308)
        TaxName_1.Name = "TaxName_1"
        TaxName_1.ReadOnly = True
        TaxName_1.Size = New System.Drawing.Size(180, 22)
        TaxName_1.TabIndex = 393
        TaxName_1.Text = "Tax1"
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.Location = New System.Drawing.Point(731, 12)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(32, 16)
        Label70.TabIndex = 392
        Label70.Text = "Type"
        '
        'TaxMethod_CB
        '
        TaxMethod_CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        TaxMethod_CB.FormattingEnabled = True
        TaxMethod_CB.Items.AddRange(New Object() {"Default Tax", "Method 01 Tax", "Method 02 Tax", "Method 03 Tax", "Method 04 Tax", "Method 05 Tax", "Non Tax"})
        TaxMethod_CB.Location = New System.Drawing.Point(770, 7)
        TaxMethod_CB.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        TaxMethod_CB.Name = "TaxMethod_CB"
        TaxMethod_CB.Size = New System.Drawing.Size(137, 24)
        TaxMethod_CB.TabIndex = 391
        '
        'TextCommPer05
        '
        TextCommPer05.Location = New System.Drawing.Point(875, 212)
        TextCommPer05.Name = "TextCommPer05"
        TextCommPer05.ReadOnly = True
        TextCommPer05.Size = New System.Drawing.Size(45, 22)
        TextCommPer05.TabIndex = 390
        '
        'TextCommPer04
        '
        TextCommPer04.Location = New System.Drawing.Point(875, 180)
        TextCommPer04.Name = "TextCommPer04"
        TextCommPer04.ReadOnly = True
        TextCommPer04.Size = New System.Drawing.Size(45, 22)
        TextCommPer04.TabIndex = 389
        '
        'TextCommPer03
        '
        TextCommPer03.Location = New System.Drawing.Point(875, 148)
        TextCommPer03.Name = "TextCommPer03"
        TextCommPer03.ReadOnly = True
        TextCommPer03.Size = New System.Drawing.Size(45, 22)
        TextCommPer03.TabIndex = 388
        '
        'TextCommPer02
        '
        TextCommPer02.Location = New System.Drawing.Point(875, 120)
        TextCommPer02.Name = "TextCommPer02"
        TextCommPer02.ReadOnly = True
        TextCommPer02.Size = New System.Drawing.Size(45, 22)
        TextCommPer02.TabIndex = 387
        '
        'TextCommPer01
        '
        TextCommPer01.Location = New System.Drawing.Point(875, 92)
        TextCommPer01.Name = "TextCommPer01"
        TextCommPer01.ReadOnly = True
        TextCommPer01.Size = New System.Drawing.Size(45, 22)
        TextCommPer01.TabIndex = 386
        '
        'Tax05_Priority
        '
        Tax05_Priority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax05_Priority.Enabled = False
        Tax05_Priority.FormattingEnabled = True
        Tax05_Priority.Items.AddRange(New Object() {"VAT", "CST"})
        Tax05_Priority.Location = New System.Drawing.Point(422, 212)
        Tax05_Priority.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax05_Priority.Name = "Tax05_Priority"
        Tax05_Priority.Size = New System.Drawing.Size(44, 24)
        Tax05_Priority.TabIndex = 385
        Tax05_Priority.Text = "1"
        '
        'Tax05CB
        '
        Tax05CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax05CB.Enabled = False
        Tax05CB.FormattingEnabled = True
        Tax05CB.Items.AddRange(New Object() {"VAT", "CST"})
        Tax05CB.Location = New System.Drawing.Point(193, 209)
        Tax05CB.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax05CB.Name = "Tax05CB"
        Tax05CB.Size = New System.Drawing.Size(67, 24)
        Tax05CB.TabIndex = 384
        '
        'Tax05_Variable
        '
        Tax05_Variable.AcceptsReturn = True
        Tax05_Variable.Enabled = False
        Tax05_Variable.Location = New System.Drawing.Point(490, 210)
        Tax05_Variable.Name = "Tax05_Variable"
        Tax05_Variable.Size = New System.Drawing.Size(244, 22)
        Tax05_Variable.TabIndex = 383
        Tax05_Variable.Text = "Total_Amount"
        '
        'Tax05Percent
        '
        Tax05Percent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax05Percent.Enabled = False
        Tax05Percent.FormattingEnabled = True
        Tax05Percent.Items.AddRange(New Object() {"VAT", "CST"})
        Tax05Percent.Location = New System.Drawing.Point(754, 210)
        Tax05Percent.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax05Percent.Name = "Tax05Percent"
        Tax05Percent.Size = New System.Drawing.Size(44, 24)
        Tax05Percent.TabIndex = 382
        Tax05Percent.Text = "5"
        '
        'Tax05ComboBox
        '
        Tax05ComboBox.Enabled = False
        Tax05ComboBox.FormattingEnabled = True
        Tax05ComboBox.Items.AddRange(New Object() {"VAT", "CST"})
        Tax05ComboBox.Location = New System.Drawing.Point(266, 209)
        Tax05ComboBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax05ComboBox.Name = "Tax05ComboBox"
        Tax05ComboBox.Size = New System.Drawing.Size(137, 24)
        Tax05ComboBox.TabIndex = 381
        '
        'Tax04_Priority
        '
        Tax04_Priority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax04_Priority.Enabled = False
        Tax04_Priority.FormattingEnabled = True
        Tax04_Priority.Items.AddRange(New Object() {"VAT", "CST"})
        Tax04_Priority.Location = New System.Drawing.Point(422, 180)
        Tax04_Priority.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax04_Priority.Name = "Tax04_Priority"
        Tax04_Priority.Size = New System.Drawing.Size(44, 24)
        Tax04_Priority.TabIndex = 380
        Tax04_Priority.Text = "1"
        '
        'Tax04CB
        '
        Tax04CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax04CB.Enabled = False
        Tax04CB.FormattingEnabled = True
        Tax04CB.Items.AddRange(New Object() {"VAT", "CST"})
        Tax04CB.Location = New System.Drawing.Point(193, 177)
        Tax04CB.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax04CB.Name = "Tax04CB"
        Tax04CB.Size = New System.Drawing.Size(67, 24)
        Tax04CB.TabIndex = 379
        '
        'Tax04_Variable
        '
        Tax04_Variable.Enabled = False
        Tax04_Variable.Location = New System.Drawing.Point(490, 178)
        Tax04_Variable.Name = "Tax04_Variable"
        Tax04_Variable.Size = New System.Drawing.Size(244, 22)
        Tax04_Variable.TabIndex = 378
        Tax04_Variable.Text = "Total_Amount"
        '
        'Tax04Percent
        '
        Tax04Percent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax04Percent.Enabled = False
        Tax04Percent.FormattingEnabled = True
        Tax04Percent.Items.AddRange(New Object() {"VAT", "CST"})
        Tax04Percent.Location = New System.Drawing.Point(754, 178)
        Tax04Percent.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax04Percent.Name = "Tax04Percent"
        Tax04Percent.Size = New System.Drawing.Size(44, 24)
        Tax04Percent.TabIndex = 377
        Tax04Percent.Text = "5"
        '
        'Tax04ComboBox
        '
        Tax04ComboBox.Enabled = False
        Tax04ComboBox.FormattingEnabled = True
        Tax04ComboBox.Items.AddRange(New Object() {"VAT", "CST"})
        Tax04ComboBox.Location = New System.Drawing.Point(266, 177)
        Tax04ComboBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax04ComboBox.Name = "Tax04ComboBox"
        Tax04ComboBox.Size = New System.Drawing.Size(137, 24)
        Tax04ComboBox.TabIndex = 376
        '
        'Tax03_Priority
        '
        Tax03_Priority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax03_Priority.Enabled = False
        Tax03_Priority.FormattingEnabled = True
        Tax03_Priority.Items.AddRange(New Object() {"VAT", "CST"})
        Tax03_Priority.Location = New System.Drawing.Point(422, 150)
        Tax03_Priority.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax03_Priority.Name = "Tax03_Priority"
        Tax03_Priority.Size = New System.Drawing.Size(44, 24)
        Tax03_Priority.TabIndex = 375
        Tax03_Priority.Text = "1"
        '
        'Tax03CB
        '
        Tax03CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax03CB.Enabled = False
        Tax03CB.FormattingEnabled = True
        Tax03CB.Items.AddRange(New Object() {"VAT", "CST"})
        Tax03CB.Location = New System.Drawing.Point(193, 147)
        Tax03CB.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax03CB.Name = "Tax03CB"
        Tax03CB.Size = New System.Drawing.Size(67, 24)
        Tax03CB.TabIndex = 374
        '
        'Tax03_Variable
        '
        Tax03_Variable.Enabled = False
        Tax03_Variable.Location = New System.Drawing.Point(490, 148)
        Tax03_Variable.Name = "Tax03_Variable"
        Tax03_Variable.Size = New System.Drawing.Size(244, 22)
        Tax03_Variable.TabIndex = 373
        Tax03_Variable.Text = "Total_Amount"
        '
        'Tax03Percent
        '
        Tax03Percent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax03Percent.Enabled = False
        Tax03Percent.FormattingEnabled = True
        Tax03Percent.Items.AddRange(New Object() {"VAT", "CST"})
        Tax03Percent.Location = New System.Drawing.Point(754, 148)
        Tax03Percent.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax03Percent.Name = "Tax03Percent"
        Tax03Percent.Size = New System.Drawing.Size(44, 24)
        Tax03Percent.TabIndex = 372
        Tax03Percent.Text = "5"
        '
        'Tax03ComboBox
        '
        Tax03ComboBox.Enabled = False
        Tax03ComboBox.FormattingEnabled = True
        Tax03ComboBox.Items.AddRange(New Object() {"VAT", "CST"})
        Tax03ComboBox.Location = New System.Drawing.Point(266, 147)
        Tax03ComboBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax03ComboBox.Name = "Tax03ComboBox"
        Tax03ComboBox.Size = New System.Drawing.Size(137, 24)
        Tax03ComboBox.TabIndex = 371
        '
        'Tax02_Priority
        '
        Tax02_Priority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax02_Priority.Enabled = False
        Tax02_Priority.FormattingEnabled = True
        Tax02_Priority.Items.AddRange(New Object() {"VAT", "CST"})
        Tax02_Priority.Location = New System.Drawing.Point(422, 120)
        Tax02_Priority.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax02_Priority.Name = "Tax02_Priority"
        Tax02_Priority.Size = New System.Drawing.Size(44, 24)
        Tax02_Priority.TabIndex = 370
        Tax02_Priority.Text = "1"
        '
        'Tax02CB
        '
        Tax02CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax02CB.Enabled = False
        Tax02CB.FormattingEnabled = True
        Tax02CB.Items.AddRange(New Object() {"VAT", "CST"})
        Tax02CB.Location = New System.Drawing.Point(193, 117)
        Tax02CB.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax02CB.Name = "Tax02CB"
        Tax02CB.Size = New System.Drawing.Size(67, 24)
        Tax02CB.TabIndex = 369
        '
        'Tax02_Variable
        '
        Tax02_Variable.Enabled = False
        Tax02_Variable.Location = New System.Drawing.Point(490, 118)
        Tax02_Variable.Name = "Tax02_Variable"
        Tax02_Variable.Size = New System.Drawing.Size(244, 22)
        Tax02_Variable.TabIndex = 368
        Tax02_Variable.Text = "Assessable_Value"
        '
        'Tax02Percent
        '
        Tax02Percent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax02Percent.Enabled = False
        Tax02Percent.FormattingEnabled = True
        Tax02Percent.Items.AddRange(New Object() {"VAT", "CST"})
        Tax02Percent.Location = New System.Drawing.Point(754, 118)
        Tax02Percent.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax02Percent.Name = "Tax02Percent"
        Tax02Percent.Size = New System.Drawing.Size(44, 24)
        Tax02Percent.TabIndex = 367
        Tax02Percent.Text = "5"
        '
        'Tax02ComboBox
        '
        Tax02ComboBox.Enabled = False
        Tax02ComboBox.FormattingEnabled = True
        Tax02ComboBox.Items.AddRange(New Object() {"VAT", "CST"})
        Tax02ComboBox.Location = New System.Drawing.Point(266, 117)
        Tax02ComboBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax02ComboBox.Name = "Tax02ComboBox"
        Tax02ComboBox.Size = New System.Drawing.Size(137, 24)
        Tax02ComboBox.TabIndex = 366
        '
        'Tax01_Priority
        '
        Tax01_Priority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax01_Priority.Enabled = False
        Tax01_Priority.FormattingEnabled = True
        Tax01_Priority.Items.AddRange(New Object() {"VAT", "CST"})
        Tax01_Priority.Location = New System.Drawing.Point(422, 90)
        Tax01_Priority.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax01_Priority.Name = "Tax01_Priority"
        Tax01_Priority.Size = New System.Drawing.Size(44, 24)
        Tax01_Priority.TabIndex = 365
        Tax01_Priority.Text = "1"
        '
        'Tax01CB
        '
        Tax01CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax01CB.Enabled = False
        Tax01CB.FormattingEnabled = True
        Tax01CB.Items.AddRange(New Object() {"VAT", "CST"})
        Tax01CB.Location = New System.Drawing.Point(193, 87)
        Tax01CB.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax01CB.Name = "Tax01CB"
        Tax01CB.Size = New System.Drawing.Size(67, 24)
        Tax01CB.TabIndex = 364
        '
        'Tax01_Variable
        '
        Tax01_Variable.Enabled = False
        Tax01_Variable.Location = New System.Drawing.Point(490, 88)
        Tax01_Variable.Name = "Tax01_Variable"
        Tax01_Variable.Size = New System.Drawing.Size(244, 22)
        Tax01_Variable.TabIndex = 363
        Tax01_Variable.Text = "Assessable_Value"
        '
        'Tax01Percent
        '
        Tax01Percent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax01Percent.Enabled = False
        Tax01Percent.FormattingEnabled = True
        Tax01Percent.Items.AddRange(New Object() {"VAT", "CST"})
        Tax01Percent.Location = New System.Drawing.Point(754, 88)
        Tax01Percent.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax01Percent.Name = "Tax01Percent"
        Tax01Percent.Size = New System.Drawing.Size(44, 24)
        Tax01Percent.TabIndex = 362
        Tax01Percent.Text = "5"
        '
        'Tax01ComboBox
        '
        Tax01ComboBox.Enabled = False
        Tax01ComboBox.FormattingEnabled = True
        Tax01ComboBox.Items.AddRange(New Object() {"VAT", "CST"})
        Tax01ComboBox.Location = New System.Drawing.Point(266, 87)
        Tax01ComboBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax01ComboBox.Name = "Tax01ComboBox"
        Tax01ComboBox.Size = New System.Drawing.Size(137, 24)
        Tax01ComboBox.TabIndex = 361
        '
        'Qty_Tax_CheckBox
        '
        Qty_Tax_CheckBox.AutoSize = True
        Qty_Tax_CheckBox.Checked = True
        Qty_Tax_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Qty_Tax_CheckBox.Enabled = False
        Qty_Tax_CheckBox.Location = New System.Drawing.Point(825, 397)
        Qty_Tax_CheckBox.Name = "Qty_Tax_CheckBox"
        Qty_Tax_CheckBox.Size = New System.Drawing.Size(44, 20)
        Qty_Tax_CheckBox.TabIndex = 360
        Qty_Tax_CheckBox.Text = "uan"
        Qty_Tax_CheckBox.UseVisualStyleBackColor = True
        Qty_Tax_CheckBox.Visible = False
        '
        'TextCommPer5
        '
        TextCommPer5.Location = New System.Drawing.Point(879, 425)
        TextCommPer5.Name = "TextCommPer5"
        TextCommPer5.ReadOnly = True
        TextCommPer5.Size = New System.Drawing.Size(45, 22)
        TextCommPer5.TabIndex = 359
        '
        'TextCommPer4
        '
        TextCommPer4.Location = New System.Drawing.Point(879, 393)
        TextCommPer4.Name = "TextCommPer4"
        TextCommPer4.ReadOnly = True
        TextCommPer4.Size = New System.Drawing.Size(45, 22)
        TextCommPer4.TabIndex = 358
        '
        'TextCommPer3
        '
        TextCommPer3.Location = New System.Drawing.Point(879, 370)
        TextCommPer3.Name = "TextCommPer3"
        TextCommPer3.ReadOnly = True
        TextCommPer3.Size = New System.Drawing.Size(45, 22)
        TextCommPer3.TabIndex = 357
        '
        'TextCommPer2
        '
        TextCommPer2.Location = New System.Drawing.Point(879, 344)
        TextCommPer2.Name = "TextCommPer2"
        TextCommPer2.ReadOnly = True
        TextCommPer2.Size = New System.Drawing.Size(45, 22)
        TextCommPer2.TabIndex = 356
        '
        'TextCommPer1
        '
        TextCommPer1.Location = New System.Drawing.Point(879, 311)
        TextCommPer1.Name = "TextCommPer1"
        TextCommPer1.ReadOnly = True
        TextCommPer1.Size = New System.Drawing.Size(45, 22)
        TextCommPer1.TabIndex = 355
        '
        'ST_GST_Variable_RB
        '
        ST_GST_Variable_RB.AutoSize = True
        ST_GST_Variable_RB.Checked = True
        ST_GST_Variable_RB.Location = New System.Drawing.Point(558, 12)
        ST_GST_Variable_RB.Name = "ST_GST_Variable_RB"
        ST_GST_Variable_RB.Size = New System.Drawing.Size(64, 20)
        ST_GST_Variable_RB.TabIndex = 354
        ST_GST_Variable_RB.TabStop = True
        ST_GST_Variable_RB.Text = "Variable"
        ST_GST_Variable_RB.UseVisualStyleBackColor = True
        '
        'ST_GST_Fixed_RB
        '
        ST_GST_Fixed_RB.AutoSize = True
        ST_GST_Fixed_RB.Location = New System.Drawing.Point(497, 12)
        ST_GST_Fixed_RB.Name = "ST_GST_Fixed_RB"
        ST_GST_Fixed_RB.Size = New System.Drawing.Size(52, 20)
        ST_GST_Fixed_RB.TabIndex = 353
        ST_GST_Fixed_RB.Text = "Fixed"
        ST_GST_Fixed_RB.UseVisualStyleBackColor = True
        '
        'Help_TaxSetting_Button5
        '
        Help_TaxSetting_Button5.Location = New System.Drawing.Point(1041, 12)
        Help_TaxSetting_Button5.Name = "Help_TaxSetting_Button5"
        Help_TaxSetting_Button5.Size = New System.Drawing.Size(21, 27)
        Help_TaxSetting_Button5.TabIndex = 352
        Help_TaxSetting_Button5.Text = "H"
        Help_TaxSetting_Button5.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Label71.AutoSize = True
        Label71.Location = New System.Drawing.Point(411, 63)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(53, 16)
        Label71.TabIndex = 318
        Label71.Text = "Activate-1"
        '
        'Tax5_Priority
        '
        Tax5_Priority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax5_Priority.Enabled = False
        Tax5_Priority.FormattingEnabled = True
        Tax5_Priority.Items.AddRange(New Object() {"VAT", "CST"})
        Tax5_Priority.Location = New System.Drawing.Point(422, 426)
        Tax5_Priority.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax5_Priority.Name = "Tax5_Priority"
        Tax5_Priority.Size = New System.Drawing.Size(44, 24)
        Tax5_Priority.TabIndex = 317
        Tax5_Priority.Text = "0"
        '
        'Tax4_Priority
        '
        Tax4_Priority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax4_Priority.Enabled = False
        Tax4_Priority.FormattingEnabled = True
        Tax4_Priority.Items.AddRange(New Object() {"VAT", "CST"})
        Tax4_Priority.Location = New System.Drawing.Point(422, 396)
        Tax4_Priority.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax4_Priority.Name = "Tax4_Priority"
        Tax4_Priority.Size = New System.Drawing.Size(44, 24)
        Tax4_Priority.TabIndex = 316
        Tax4_Priority.Text = "0"
        '
        'Tax3_Priority
        '
        Tax3_Priority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax3_Priority.Enabled = False
        Tax3_Priority.FormattingEnabled = True
        Tax3_Priority.Items.AddRange(New Object() {"VAT", "CST"})
        Tax3_Priority.Location = New System.Drawing.Point(422, 366)
        Tax3_Priority.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax3_Priority.Name = "Tax3_Priority"
        Tax3_Priority.Size = New System.Drawing.Size(44, 24)
        Tax3_Priority.TabIndex = 315
        Tax3_Priority.Text = "0"
        '
        'Tax2_Priority
        '
        Tax2_Priority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax2_Priority.Enabled = False
        Tax2_Priority.FormattingEnabled = True
        Tax2_Priority.Items.AddRange(New Object() {"VAT", "CST"})
        Tax2_Priority.Location = New System.Drawing.Point(422, 340)
        Tax2_Priority.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax2_Priority.Name = "Tax2_Priority"
        Tax2_Priority.Size = New System.Drawing.Size(44, 24)
        Tax2_Priority.TabIndex = 314
        Tax2_Priority.Text = "0"
        '
        'Tax1_Priority
        '
        Tax1_Priority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax1_Priority.Enabled = False
        Tax1_Priority.FormattingEnabled = True
        Tax1_Priority.Items.AddRange(New Object() {"VAT", "CST"})
        Tax1_Priority.Location = New System.Drawing.Point(422, 311)
        Tax1_Priority.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax1_Priority.Name = "Tax1_Priority"
        Tax1_Priority.Size = New System.Drawing.Size(44, 24)
        Tax1_Priority.TabIndex = 313
        Tax1_Priority.Text = "1"
        '
        'DTU_ALL_DataGridView
        '
        DTU_ALL_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DTU_ALL_DataGridView.Location = New System.Drawing.Point(135, 454)
        DTU_ALL_DataGridView.Name = "DTU_ALL_DataGridView"
        DTU_ALL_DataGridView.Size = New System.Drawing.Size(435, 60)
        DTU_ALL_DataGridView.TabIndex = 312
        '
        'MasterTaxDataGridView1
        '
        MasterTaxDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        MasterTaxDataGridView1.Location = New System.Drawing.Point(23, 471)
        MasterTaxDataGridView1.Name = "MasterTaxDataGridView1"
        MasterTaxDataGridView1.Size = New System.Drawing.Size(42, 27)
        MasterTaxDataGridView1.TabIndex = 311
        '
        'Tax5CB
        '
        Tax5CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax5CB.Enabled = False
        Tax5CB.FormattingEnabled = True
        Tax5CB.Items.AddRange(New Object() {"VAT", "CST"})
        Tax5CB.Location = New System.Drawing.Point(193, 423)
        Tax5CB.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax5CB.Name = "Tax5CB"
        Tax5CB.Size = New System.Drawing.Size(67, 24)
        Tax5CB.TabIndex = 310
        '
        'Tax4CB
        '
        Tax4CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax4CB.Enabled = False
        Tax4CB.FormattingEnabled = True
        Tax4CB.Items.AddRange(New Object() {"VAT", "CST"})
        Tax4CB.Location = New System.Drawing.Point(193, 393)
        Tax4CB.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax4CB.Name = "Tax4CB"
        Tax4CB.Size = New System.Drawing.Size(67, 24)
        Tax4CB.TabIndex = 309
        '
        'Tax3CB
        '
        Tax3CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax3CB.Enabled = False
        Tax3CB.FormattingEnabled = True
        Tax3CB.Items.AddRange(New Object() {"VAT", "CST"})
        Tax3CB.Location = New System.Drawing.Point(193, 364)
        Tax3CB.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax3CB.Name = "Tax3CB"
        Tax3CB.Size = New System.Drawing.Size(67, 24)
        Tax3CB.TabIndex = 308
        '
        'Tax2CB
        '
        Tax2CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax2CB.Enabled = False
        Tax2CB.FormattingEnabled = True
        Tax2CB.Items.AddRange(New Object() {"VAT", "CST"})
        Tax2CB.Location = New System.Drawing.Point(193, 338)
        Tax2CB.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax2CB.Name = "Tax2CB"
        Tax2CB.Size = New System.Drawing.Size(67, 24)
        Tax2CB.TabIndex = 307
        '
        'Tax1CB
        '
        Tax1CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax1CB.Enabled = False
        Tax1CB.FormattingEnabled = True
        Tax1CB.Items.AddRange(New Object() {"VAT", "CST"})
        Tax1CB.Location = New System.Drawing.Point(193, 308)
        Tax1CB.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax1CB.Name = "Tax1CB"
        Tax1CB.Size = New System.Drawing.Size(67, 24)
        Tax1CB.TabIndex = 306
        '
        'TaxSettingDataGridView
        '
        TaxSettingDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        TaxSettingDataGridView.Location = New System.Drawing.Point(949, 118)
        TaxSettingDataGridView.Name = "TaxSettingDataGridView"
        TaxSettingDataGridView.Size = New System.Drawing.Size(63, 43)
        TaxSettingDataGridView.TabIndex = 304
        '
        'CloseButton_TaxSetting
        '
        CloseButton_TaxSetting.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CloseButton_TaxSetting.Location = New System.Drawing.Point(949, 177)
        CloseButton_TaxSetting.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CloseButton_TaxSetting.Name = "CloseButton_TaxSetting"
        CloseButton_TaxSetting.Size = New System.Drawing.Size(63, 23)
        CloseButton_TaxSetting.TabIndex = 303
        CloseButton_TaxSetting.Tag = "New"
        CloseButton_TaxSetting.Text = "Close"
        CloseButton_TaxSetting.UseVisualStyleBackColor = True
        '
        'Tax3_Variable
        '
        Tax3_Variable.Enabled = False
        Tax3_Variable.Location = New System.Drawing.Point(490, 364)
        Tax3_Variable.Name = "Tax3_Variable"
        Tax3_Variable.Size = New System.Drawing.Size(244, 22)
        Tax3_Variable.TabIndex = 28
        Tax3_Variable.Text = "Total_Amount"
        '
        'Tax5_Variable
        '
        Tax5_Variable.Enabled = False
        Tax5_Variable.Location = New System.Drawing.Point(490, 424)
        Tax5_Variable.Name = "Tax5_Variable"
        Tax5_Variable.Size = New System.Drawing.Size(244, 22)
        Tax5_Variable.TabIndex = 36
        Tax5_Variable.Text = "Total_Amount"
        '
        'Tax5Percent
        '
        Tax5Percent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax5Percent.Enabled = False
        Tax5Percent.FormattingEnabled = True
        Tax5Percent.Items.AddRange(New Object() {"VAT", "CST"})
        Tax5Percent.Location = New System.Drawing.Point(755, 425)
        Tax5Percent.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax5Percent.Name = "Tax5Percent"
        Tax5Percent.Size = New System.Drawing.Size(44, 24)
        Tax5Percent.TabIndex = 34
        Tax5Percent.Text = "5"
        '
        'Tax5ComboBox
        '
        Tax5ComboBox.Enabled = False
        Tax5ComboBox.FormattingEnabled = True
        Tax5ComboBox.Items.AddRange(New Object() {"VAT", "CST"})
        Tax5ComboBox.Location = New System.Drawing.Point(266, 423)
        Tax5ComboBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax5ComboBox.Name = "Tax5ComboBox"
        Tax5ComboBox.Size = New System.Drawing.Size(137, 24)
        Tax5ComboBox.TabIndex = 33
        '
        'Tax4_Variable
        '
        Tax4_Variable.Enabled = False
        Tax4_Variable.Location = New System.Drawing.Point(490, 394)
        Tax4_Variable.Name = "Tax4_Variable"
        Tax4_Variable.Size = New System.Drawing.Size(244, 22)
        Tax4_Variable.TabIndex = 32
        Tax4_Variable.Text = "Total_Amount"
        '
        'Tax4Percent
        '
        Tax4Percent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax4Percent.Enabled = False
        Tax4Percent.FormattingEnabled = True
        Tax4Percent.Items.AddRange(New Object() {"VAT", "CST"})
        Tax4Percent.Location = New System.Drawing.Point(755, 396)
        Tax4Percent.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax4Percent.Name = "Tax4Percent"
        Tax4Percent.Size = New System.Drawing.Size(44, 24)
        Tax4Percent.TabIndex = 30
        Tax4Percent.Text = "5"
        '
        'Tax4ComboBox
        '
        Tax4ComboBox.Enabled = False
        Tax4ComboBox.FormattingEnabled = True
        Tax4ComboBox.Items.AddRange(New Object() {"VAT", "CST"})
        Tax4ComboBox.Location = New System.Drawing.Point(266, 393)
        Tax4ComboBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax4ComboBox.Name = "Tax4ComboBox"
        Tax4ComboBox.Size = New System.Drawing.Size(137, 24)
        Tax4ComboBox.TabIndex = 29
        '
        'Tax3Percent
        '
        Tax3Percent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax3Percent.Enabled = False
        Tax3Percent.FormattingEnabled = True
        Tax3Percent.Items.AddRange(New Object() {"VAT", "CST"})
        Tax3Percent.Location = New System.Drawing.Point(755, 365)
        Tax3Percent.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax3Percent.Name = "Tax3Percent"
        Tax3Percent.Size = New System.Drawing.Size(44, 24)
        Tax3Percent.TabIndex = 26
        Tax3Percent.Text = "5"
        '
        'Tax3ComboBox
        '
        Tax3ComboBox.Enabled = False
        Tax3ComboBox.FormattingEnabled = True
        Tax3ComboBox.Items.AddRange(New Object() {"VAT", "CST"})
        Tax3ComboBox.Location = New System.Drawing.Point(266, 363)
        Tax3ComboBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax3ComboBox.Name = "Tax3ComboBox"
        Tax3ComboBox.Size = New System.Drawing.Size(137, 24)
        Tax3ComboBox.TabIndex = 25
        '
        'Tax2_Variable
        '
        Tax2_Variable.Enabled = False
        Tax2_Variable.Location = New System.Drawing.Point(490, 338)
        Tax2_Variable.Name = "Tax2_Variable"
        Tax2_Variable.Size = New System.Drawing.Size(244, 22)
        Tax2_Variable.TabIndex = 24
        Tax2_Variable.Text = "Total_Amount"
        '
        'Tax2Percent
        '
        Tax2Percent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax2Percent.Enabled = False
        Tax2Percent.FormattingEnabled = True
        Tax2Percent.Items.AddRange(New Object() {"VAT", "CST"})
        Tax2Percent.Location = New System.Drawing.Point(755, 339)
        Tax2Percent.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax2Percent.Name = "Tax2Percent"
        Tax2Percent.Size = New System.Drawing.Size(44, 24)
        Tax2Percent.TabIndex = 22
        Tax2Percent.Text = "5"
        '
        'Tax2ComboBox
        '
        Tax2ComboBox.Enabled = False
        Tax2ComboBox.FormattingEnabled = True
        Tax2ComboBox.Items.AddRange(New Object() {"VAT", "CST"})
        Tax2ComboBox.Location = New System.Drawing.Point(266, 337)
        Tax2ComboBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax2ComboBox.Name = "Tax2ComboBox"
        Tax2ComboBox.Size = New System.Drawing.Size(137, 24)
        Tax2ComboBox.TabIndex = 21
        '
        'Tax1_Variable
        '
        Tax1_Variable.Enabled = False
        Tax1_Variable.Location = New System.Drawing.Point(490, 309)
        Tax1_Variable.Name = "Tax1_Variable"
        Tax1_Variable.Size = New System.Drawing.Size(244, 22)
        Tax1_Variable.TabIndex = 20
        Tax1_Variable.Text = "Total_Amount"
        '
        'Tax1Percent
        '
        Tax1Percent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Tax1Percent.Enabled = False
        Tax1Percent.FormattingEnabled = True
        Tax1Percent.Items.AddRange(New Object() {"VAT", "CST"})
        Tax1Percent.Location = New System.Drawing.Point(755, 310)
        Tax1Percent.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax1Percent.Name = "Tax1Percent"
        Tax1Percent.Size = New System.Drawing.Size(44, 24)
        Tax1Percent.TabIndex = 18
        Tax1Percent.Text = "5"
        '
        'Tax1ComboBox
        '
        Tax1ComboBox.Enabled = False
        Tax1ComboBox.FormattingEnabled = True
        Tax1ComboBox.Items.AddRange(New Object() {"VAT", "CST"})
        Tax1ComboBox.Location = New System.Drawing.Point(266, 308)
        Tax1ComboBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Tax1ComboBox.Name = "Tax1ComboBox"
        Tax1ComboBox.Size = New System.Drawing.Size(137, 24)
        Tax1ComboBox.TabIndex = 17
        '
        'Tax_Transaction_CB
        '
        Tax_Transaction_CB.AutoSize = True
        Tax_Transaction_CB.Checked = True
        Tax_Transaction_CB.CheckState = System.Windows.Forms.CheckState.Checked
        Tax_Transaction_CB.Location = New System.Drawing.Point(405, 10)
        Tax_Transaction_CB.Margin = New System.Windows.Forms.Padding(4)
        Tax_Transaction_CB.Name = "Tax_Transaction_CB"
        Tax_Transaction_CB.Size = New System.Drawing.Size(103, 20)
        Tax_Transaction_CB.TabIndex = 386
        Tax_Transaction_CB.Text = "Tax Transaction"
        Tax_Transaction_CB.UseVisualStyleBackColor = True
        '
        'CustListGroupBox2
        '
        CustListGroupBox2.BackColor = System.Drawing.Color.White
        CustListGroupBox2.Controls.Add(Me.HelpCVDataGridView)
        CustListGroupBox2.Controls.Add(Me.CustomerList_Close_Button)
        CustListGroupBox2.Controls.Add(Me.Cust_DataGridView_Main)
        CustListGroupBox2.Controls.Add(Me.Cust_DataGridView)
        CustListGroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CustListGroupBox2.Location = New System.Drawing.Point(15, 202)
        CustListGroupBox2.Margin = New System.Windows.Forms.Padding(4)
        CustListGroupBox2.Name = "CustListGroupBox2"
        CustListGroupBox2.Padding = New System.Windows.Forms.Padding(4)
        CustListGroupBox2.Size = New System.Drawing.Size(177, 38)
        CustListGroupBox2.TabIndex = 513
        CustListGroupBox2.TabStop = False
        CustListGroupBox2.Text = "       >>>CV  List"
        CustListGroupBox2.Visible = False
        '
        'HelpCVDataGridView
        '
        HelpCVDataGridView.AllowUserToDeleteRows = False
        HelpCVDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        HelpCVDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        HelpCVDataGridView.DefaultCellStyle = DataGridViewCellStyle5
        HelpCVDataGridView.Location = New System.Drawing.Point(272, 41)
        HelpCVDataGridView.Margin = New System.Windows.Forms.Padding(4)
        HelpCVDataGridView.Name = "HelpCVDataGridView"
        HelpCVDataGridView.ReadOnly = True
        HelpCVDataGridView.RowHeadersVisible = False
        HelpCVDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        HelpCVDataGridView.Size = New System.Drawing.Size(316, 148)
        HelpCVDataGridView.TabIndex = 520
        '
        'CustomerList_Close_Button
        '
        CustomerList_Close_Button.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CustomerList_Close_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CustomerList_Close_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CustomerList_Close_Button.ForeColor = System.Drawing.Color.White
        CustomerList_Close_Button.Location = New System.Drawing.Point(1, 1)
        CustomerList_Close_Button.Name = "CustomerList_Close_Button"
        CustomerList_Close_Button.Size = New System.Drawing.Size(25, 25)
        CustomerList_Close_Button.TabIndex = 328
        CustomerList_Close_Button.Text = "X"
        CustomerList_Close_Button.UseVisualStyleBackColor = False
        '
        'Cust_DataGridView_Main
        '
        Cust_DataGridView_Main.AllowUserToDeleteRows = False
        Cust_DataGridView_Main.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Cust_DataGridView_Main.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Cust_DataGridView_Main.DefaultCellStyle = DataGridViewCellStyle6
        Cust_DataGridView_Main.Location = New System.Drawing.Point(24, 63)
        Cust_DataGridView_Main.Margin = New System.Windows.Forms.Padding(4)
        Cust_DataGridView_Main.Name = "Cust_DataGridView_Main"
        Cust_DataGridView_Main.ReadOnly = True
        Cust_DataGridView_Main.RowHeadersVisible = False
        Cust_DataGridView_Main.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Cust_DataGridView_Main.Size = New System.Drawing.Size(656, 262)
        Cust_DataGridView_Main.TabIndex = 221
        '
        'Cust_DataGridView
        '
        Cust_DataGridView.AllowUserToDeleteRows = False
        Cust_DataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    End Sub

End Class
