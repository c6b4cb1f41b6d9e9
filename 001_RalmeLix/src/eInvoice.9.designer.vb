Partial Class eInvoice
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.HeadCenter_Panel.Controls.Add(Me.Label30)
        Me.HeadCenter_Panel.Controls.Add(Me.DocumentType_CB)
        Me.HeadCenter_Panel.Controls.Add(Me.Label43)
        Me.HeadCenter_Panel.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeadCenter_Panel.Location = New System.Drawing.Point(404, 51)
        Me.HeadCenter_Panel.Name = "HeadCenter_Panel"
        Me.HeadCenter_Panel.Size = New System.Drawing.Size(1067, 53)
        Me.HeadCenter_Panel.TabIndex = 502
        Me.HeadCenter_Panel.Visible = False
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Blue
        Me.Label88.Location = New System.Drawing.Point(483, 29)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(59, 19)
        Me.Label88.TabIndex = 525
        Me.Label88.Text = "Material"
        '
        'Mat_Manipulate_CB
        '
        Me.Mat_Manipulate_CB.Enabled = False
        Me.Mat_Manipulate_CB.FormattingEnabled = True
        Me.Mat_Manipulate_CB.Items.AddRange(New Object() {"STOCK", "PROCESS"})
        Me.Mat_Manipulate_CB.Location = New System.Drawing.Point(563, 28)
        Me.Mat_Manipulate_CB.Name = "Mat_Manipulate_CB"
        Me.Mat_Manipulate_CB.Size = New System.Drawing.Size(103, 23)
        Me.Mat_Manipulate_CB.TabIndex = 524
        Me.Mat_Manipulate_CB.Text = "STOCK"
        '
        'CB_MultiHSN
        '
        Me.CB_MultiHSN.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.CB_MultiHSN.Enabled = False
        Me.CB_MultiHSN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CB_MultiHSN.FormattingEnabled = True
        Me.CB_MultiHSN.Items.AddRange(New Object() {"Default", "2nd"})
        Me.CB_MultiHSN.Location = New System.Drawing.Point(396, 3)
        Me.CB_MultiHSN.Name = "CB_MultiHSN"
        Me.CB_MultiHSN.Size = New System.Drawing.Size(82, 23)
        Me.CB_MultiHSN.TabIndex = 523
        Me.CB_MultiHSN.Text = "Default"
        Me.ToolTip_ALL.SetToolTip(Me.CB_MultiHSN, "Print text Change at Run Time")
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Blue
        Me.Label87.Location = New System.Drawing.Point(315, 6)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(41, 19)
        Me.Label87.TabIndex = 522
        Me.Label87.Text = "HSN"
        '
        'Payment_Type_Cbx
        '
        Me.Payment_Type_Cbx.Enabled = False
        Me.Payment_Type_Cbx.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Payment_Type_Cbx.FormattingEnabled = True
        Me.Payment_Type_Cbx.Items.AddRange(New Object() {"CREDIT"})
        Me.Payment_Type_Cbx.Location = New System.Drawing.Point(397, 28)
        Me.Payment_Type_Cbx.Name = "Payment_Type_Cbx"
        Me.Payment_Type_Cbx.Size = New System.Drawing.Size(80, 22)
        Me.Payment_Type_Cbx.TabIndex = 521
        Me.Payment_Type_Cbx.Text = "CREDIT"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Blue
        Me.Label86.Location = New System.Drawing.Point(314, 29)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(61, 19)
        Me.Label86.TabIndex = 520
        Me.Label86.Text = "Payment"
        '
        'ComboBox1
        '
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"N", "Y"})
        Me.ComboBox1.Location = New System.Drawing.Point(253, 28)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(58, 23)
        Me.ComboBox1.TabIndex = 519
        Me.ComboBox1.Text = "N"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(158, 30)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 19)
        Me.Label6.TabIndex = 518
        Me.Label6.Text = "Igst_on_Intra"
        '
        'ExchangeValue_2_TB
        '
        Me.ExchangeValue_2_TB.BackColor = System.Drawing.Color.White
        Me.ExchangeValue_2_TB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExchangeValue_2_TB.ForeColor = System.Drawing.Color.Red
        Me.ExchangeValue_2_TB.Location = New System.Drawing.Point(779, 2)
        Me.ExchangeValue_2_TB.MaxLength = 12
        Me.ExchangeValue_2_TB.Name = "ExchangeValue_2_TB"
        Me.ExchangeValue_2_TB.ReadOnly = True
        Me.ExchangeValue_2_TB.Size = New System.Drawing.Size(80, 22)
        Me.ExchangeValue_2_TB.TabIndex = 516
        Me.ExchangeValue_2_TB.Text = "1"
        Me.ExchangeValue_2_TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CurrencySymbol_2_TB
        '
        Me.CurrencySymbol_2_TB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CurrencySymbol_2_TB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrencySymbol_2_TB.ForeColor = System.Drawing.Color.Red
        Me.CurrencySymbol_2_TB.Location = New System.Drawing.Point(753, 4)
        Me.CurrencySymbol_2_TB.MaxLength = 12
        Me.CurrencySymbol_2_TB.Name = "CurrencySymbol_2_TB"
        Me.CurrencySymbol_2_TB.Size = New System.Drawing.Size(36, 19)
        Me.CurrencySymbol_2_TB.TabIndex = 517
        Me.CurrencySymbol_2_TB.Text = "$"
        Me.CurrencySymbol_2_TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ED_country_2_code
        '
        Me.ED_country_2_code.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ED_country_2_code.ForeColor = System.Drawing.Color.Red
        Me.ED_country_2_code.FormattingEnabled = True
        Me.ED_country_2_code.Location = New System.Drawing.Point(772, 28)
        Me.ED_country_2_code.MaxLength = 2
        Me.ED_country_2_code.Name = "ED_country_2_code"
        Me.ED_country_2_code.Size = New System.Drawing.Size(88, 23)
        Me.ED_country_2_code.TabIndex = 515
        Me.ED_country_2_code.Text = "US"
        '
        'DSC_Main_Cbx
        '
        Me.DSC_Main_Cbx.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DSC_Main_Cbx.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DSC_Main_Cbx.FormattingEnabled = True
        Me.DSC_Main_Cbx.Items.AddRange(New Object() {"M01", "M02", "M03", "M04"})
        Me.DSC_Main_Cbx.Location = New System.Drawing.Point(563, 5)
        Me.DSC_Main_Cbx.Name = "DSC_Main_Cbx"
        Me.DSC_Main_Cbx.Size = New System.Drawing.Size(100, 22)
        Me.DSC_Main_Cbx.TabIndex = 514
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Blue
        Me.Label122.Location = New System.Drawing.Point(479, 6)
        Me.Label122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(81, 19)
        Me.Label122.TabIndex = 513
        Me.Label122.Text = "DSC Name"
        '
        'Exchange_Rate_Label
        '
        Me.Exchange_Rate_Label.AutoSize = True
        Me.Exchange_Rate_Label.ForeColor = System.Drawing.Color.Blue
        Me.Exchange_Rate_Label.Location = New System.Drawing.Point(669, 7)
        Me.Exchange_Rate_Label.Name = "Exchange_Rate_Label"
        Me.Exchange_Rate_Label.Size = New System.Drawing.Size(85, 15)
        Me.Exchange_Rate_Label.TabIndex = 512
        Me.Exchange_Rate_Label.Text = "Exchange Rate"
        '
        'CountryCode_Label
        '
        Me.CountryCode_Label.AutoSize = True
        Me.CountryCode_Label.ForeColor = System.Drawing.Color.Blue
        Me.CountryCode_Label.Location = New System.Drawing.Point(672, 30)
        Me.CountryCode_Label.Name = "CountryCode_Label"
        Me.CountryCode_Label.Size = New System.Drawing.Size(86, 15)
        Me.CountryCode_Label.TabIndex = 511
        Me.CountryCode_Label.Text = "Country_Code"
        '
        'Method_Cbx
        '
        Me.Method_Cbx.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Method_Cbx.FormattingEnabled = True
        Me.Method_Cbx.Items.AddRange(New Object() {"", "M01", "M02", "M03", "M04", "M05", "M06"})
        Me.Method_Cbx.Location = New System.Drawing.Point(253, 3)
        Me.Method_Cbx.Name = "Method_Cbx"
        Me.Method_Cbx.Size = New System.Drawing.Size(57, 23)
        Me.Method_Cbx.TabIndex = 509
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Blue
        Me.Label24.Location = New System.Drawing.Point(159, 5)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(64, 19)
        Me.Label24.TabIndex = 508
        Me.Label24.Text = "Method :"
        '
        'Trn_SupplyType_Cbx
        '
        Me.Trn_SupplyType_Cbx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Trn_SupplyType_Cbx.Enabled = False
        Me.Trn_SupplyType_Cbx.FormattingEnabled = True
        Me.Trn_SupplyType_Cbx.Items.AddRange(New Object() {"B2B", "SEZWP", "SEZWOP", "EXPWP", "EXPWOP", "DEXP"})
        Me.Trn_SupplyType_Cbx.Location = New System.Drawing.Point(64, 29)
        Me.Trn_SupplyType_Cbx.Name = "Trn_SupplyType_Cbx"
        Me.Trn_SupplyType_Cbx.Size = New System.Drawing.Size(93, 23)
        Me.Trn_SupplyType_Cbx.TabIndex = 506
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(5, 31)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(44, 15)
        Me.Label30.TabIndex = 505
        Me.Label30.Text = "Supply"
        '
        'DocumentType_CB
        '
        Me.DocumentType_CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.DocumentType_CB.Enabled = False
        Me.DocumentType_CB.FormattingEnabled = True
        Me.DocumentType_CB.Items.AddRange(New Object() {"INV", "CRN", "DBN", "OTHER", "DELIVERY CHALLAN"})
        Me.DocumentType_CB.Location = New System.Drawing.Point(64, 4)
        Me.DocumentType_CB.Name = "DocumentType_CB"
        Me.DocumentType_CB.Size = New System.Drawing.Size(93, 23)
        Me.DocumentType_CB.TabIndex = 503
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(2, 7)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(65, 15)
        Me.Label43.TabIndex = 502
        Me.Label43.Text = "Document "
        '
        'Current_Master
        '
        Me.Current_Master.AutoSize = True
        Me.Current_Master.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Current_Master.ForeColor = System.Drawing.Color.Black
        Me.Current_Master.Location = New System.Drawing.Point(176, 14)
        Me.Current_Master.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Current_Master.Name = "Current_Master"
        Me.Current_Master.Size = New System.Drawing.Size(77, 14)
        Me.Current_Master.TabIndex = 237
        Me.Current_Master.Text = "Current_Master"
        '
        'Head_NO_Panel
        '
        Me.Head_NO_Panel.AutoScroll = True
        Me.Head_NO_Panel.Controls.Add(Me.TranNo_Next_Btn)
        Me.Head_NO_Panel.Controls.Add(Me.TranNo_Previous_Btn)
        Me.Head_NO_Panel.Controls.Add(Me.CurserRestTextBox)
        Me.Head_NO_Panel.Controls.Add(Me.De_No)
        Me.Head_NO_Panel.Controls.Add(Me.De_Dated)
        Me.Head_NO_Panel.Controls.Add(Me.Label7)
        Me.Head_NO_Panel.Controls.Add(Me.ANo_Label)
        Me.Head_NO_Panel.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Head_NO_Panel.Location = New System.Drawing.Point(4, 53)
        Me.Head_NO_Panel.Name = "Head_NO_Panel"
        Me.Head_NO_Panel.Size = New System.Drawing.Size(395, 53)
        Me.Head_NO_Panel.TabIndex = 503
        Me.Head_NO_Panel.Visible = False
        '
        'TranNo_Next_Btn
        '
        Me.TranNo_Next_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TranNo_Next_Btn.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranNo_Next_Btn.ForeColor = System.Drawing.Color.White
        Me.TranNo_Next_Btn.Location = New System.Drawing.Point(199, 5)
        Me.TranNo_Next_Btn.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TranNo_Next_Btn.Name = "TranNo_Next_Btn"
        Me.TranNo_Next_Btn.Size = New System.Drawing.Size(26, 26)
        Me.TranNo_Next_Btn.TabIndex = 494
        Me.TranNo_Next_Btn.Text = ">"
        Me.TranNo_Next_Btn.UseVisualStyleBackColor = False
        '
        'TranNo_Previous_Btn
        '
        Me.TranNo_Previous_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TranNo_Previous_Btn.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranNo_Previous_Btn.ForeColor = System.Drawing.Color.White
        Me.TranNo_Previous_Btn.Location = New System.Drawing.Point(44, 6)
        Me.TranNo_Previous_Btn.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TranNo_Previous_Btn.Name = "TranNo_Previous_Btn"
        Me.TranNo_Previous_Btn.Size = New System.Drawing.Size(26, 26)
        Me.TranNo_Previous_Btn.TabIndex = 493
        Me.TranNo_Previous_Btn.Text = "<"
        Me.TranNo_Previous_Btn.UseVisualStyleBackColor = False
        '
        'CurserRestTextBox
        '
        Me.CurserRestTextBox.BackColor = System.Drawing.Color.OrangeRed
        Me.CurserRestTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CurserRestTextBox.Cursor = System.Windows.Forms.Cursors.NoMoveVert
        Me.CurserRestTextBox.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurserRestTextBox.ForeColor = System.Drawing.Color.White
        Me.CurserRestTextBox.Location = New System.Drawing.Point(4, 9)
        Me.CurserRestTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CurserRestTextBox.Name = "CurserRestTextBox"
        Me.CurserRestTextBox.ReadOnly = True
        Me.CurserRestTextBox.Size = New System.Drawing.Size(38, 19)
        Me.CurserRestTextBox.TabIndex = 490
        Me.CurserRestTextBox.Text = "No. :"
        '
        'De_No
        '
        Me.De_No.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.De_No.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.De_No.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_No.ForeColor = System.Drawing.Color.Black
        Me.De_No.Location = New System.Drawing.Point(76, 8)
        Me.De_No.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_No.Name = "De_No"
        Me.De_No.Size = New System.Drawing.Size(117, 22)
        Me.De_No.TabIndex = 489
        Me.De_No.TabStop = False
        Me.De_No.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'De_Dated
        '
        Me.De_Dated.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Dated.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.De_Dated.Location = New System.Drawing.Point(264, 6)
        Me.De_Dated.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Dated.Name = "De_Dated"
        Me.De_Dated.Size = New System.Drawing.Size(119, 26)
        Me.De_Dated.TabIndex = 491
        Me.De_Dated.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label7.Location = New System.Drawing.Point(238, 9)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 19)
        Me.Label7.TabIndex = 492
        Me.Label7.Text = "Dt"
        '
        'ANo_Label
        '
        Me.ANo_Label.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ANo_Label.ForeColor = System.Drawing.Color.DarkBlue
        Me.ANo_Label.Location = New System.Drawing.Point(76, 31)
        Me.ANo_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ANo_Label.Name = "ANo_Label"
        Me.ANo_Label.Size = New System.Drawing.Size(115, 19)
        Me.ANo_Label.TabIndex = 495
        Me.ANo_Label.Text = "Dt"
        Me.ANo_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SystemNo
        '
        Me.SystemNo.AutoSize = True
        Me.SystemNo.BackColor = System.Drawing.Color.Transparent
        Me.SystemNo.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemNo.ForeColor = System.Drawing.Color.Black
        Me.SystemNo.Location = New System.Drawing.Point(96, 28)
        Me.SystemNo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SystemNo.Name = "SystemNo"
        Me.SystemNo.Size = New System.Drawing.Size(12, 14)
        Me.SystemNo.TabIndex = 233
        Me.SystemNo.Text = "1"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Controls.Add(Me.TabPage15)
        Me.TabControl1.Location = New System.Drawing.Point(228, 122)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1460, 773)
        Me.TabControl1.TabIndex = 510
        Me.TabControl1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.MenuGroupBox)
        Me.TabPage1.Controls.Add(Me.PrintPage_OuterView)
        Me.TabPage1.Controls.Add(Me.TabControl_Name)
        Me.TabPage1.Controls.Add(Me.Total_TabControl)
        Me.TabPage1.Controls.Add(Me.MFooter_Panel)
        Me.TabPage1.Controls.Add(Me.Item_TabControl)
        Me.TabPage1.Controls.Add(Me.Head_NO_Panel)
        Me.TabPage1.Controls.Add(Me.HeadCenter_Panel)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(1452, 747)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'MenuGroupBox
        '
        Me.MenuGroupBox.BackColor = System.Drawing.Color.LightGray
        Me.MenuGroupBox.Controls.Add(Me.Inv_Cancel_Btn)
        Me.MenuGroupBox.Controls.Add(Me.DSC_Button)
        Me.MenuGroupBox.Controls.Add(Me.Last_Reference_Btn)
        Me.MenuGroupBox.Controls.Add(Me.EInv_CheckMain)
        Me.MenuGroupBox.Controls.Add(Me.True_Copy_Btn)
        Me.MenuGroupBox.Controls.Add(Me.EWayorEInv_Btn)
        Me.MenuGroupBox.Controls.Add(Me.MakeNew_Btn)
        Me.MenuGroupBox.Controls.Add(Me.NewButton)
        Me.MenuGroupBox.Controls.Add(Me.ItemFullPage_BTN)
        Me.MenuGroupBox.Controls.Add(Me.De_ControlButton)
        Me.MenuGroupBox.Controls.Add(Me.De_ReportButton)
        Me.MenuGroupBox.Controls.Add(Me.ModifyButton)
        Me.MenuGroupBox.Controls.Add(Me.De_Invoice_Type)
        Me.MenuGroupBox.Controls.Add(Me.SaveButton)
        Me.MenuGroupBox.Controls.Add(Me.PrintButton)
        Me.MenuGroupBox.Controls.Add(Me.PrintPreviewButton)
        Me.MenuGroupBox.Location = New System.Drawing.Point(-2, -2)
        Me.MenuGroupBox.Name = "MenuGroupBox"
        Me.MenuGroupBox.Size = New System.Drawing.Size(1050, 52)
        Me.MenuGroupBox.TabIndex = 506
        '
        'Inv_Cancel_Btn
        '
        Me.Inv_Cancel_Btn.Enabled = False
        Me.Inv_Cancel_Btn.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inv_Cancel_Btn.ForeColor = System.Drawing.Color.Black
        Me.Inv_Cancel_Btn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Inv_Cancel_Btn.Location = New System.Drawing.Point(663, 1)
        Me.Inv_Cancel_Btn.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Inv_Cancel_Btn.Name = "Inv_Cancel_Btn"
        Me.Inv_Cancel_Btn.Size = New System.Drawing.Size(50, 50)
        Me.Inv_Cancel_Btn.TabIndex = 512
        Me.Inv_Cancel_Btn.Tag = "New"
        Me.Inv_Cancel_Btn.Text = "Cancel"
        Me.Inv_Cancel_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Inv_Cancel_Btn.UseVisualStyleBackColor = True
        '
        'DSC_Button
        '
        Me.DSC_Button.BackColor = System.Drawing.Color.Lime
        Me.DSC_Button.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DSC_Button.Location = New System.Drawing.Point(463, 1)
        Me.DSC_Button.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.DSC_Button.Name = "DSC_Button"
        Me.DSC_Button.Size = New System.Drawing.Size(50, 50)
        Me.DSC_Button.TabIndex = 511
        Me.DSC_Button.Tag = "Full Page"
        Me.DSC_Button.Text = "Make DSC"
        Me.DSC_Button.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.DSC_Button.UseVisualStyleBackColor = False
        '
        'Last_Reference_Btn
        '
        Me.Last_Reference_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Last_Reference_Btn.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Last_Reference_Btn.ForeColor = System.Drawing.Color.Black
        Me.Last_Reference_Btn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Last_Reference_Btn.Location = New System.Drawing.Point(563, 1)
        Me.Last_Reference_Btn.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Last_Reference_Btn.Name = "Last_Reference_Btn"
        Me.Last_Reference_Btn.Size = New System.Drawing.Size(50, 50)
        Me.Last_Reference_Btn.TabIndex = 510
        Me.Last_Reference_Btn.Tag = "Full Page"
        Me.Last_Reference_Btn.Text = "Refer"
        Me.Last_Reference_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip_ALL.SetToolTip(Me.Last_Reference_Btn, "Show Last Reference")
        Me.Last_Reference_Btn.UseVisualStyleBackColor = False
        '
        'EInv_CheckMain
        '
        Me.EInv_CheckMain.BackColor = System.Drawing.Color.White
        Me.EInv_CheckMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EInv_CheckMain.ForeColor = System.Drawing.Color.Red
        Me.EInv_CheckMain.Location = New System.Drawing.Point(801, 2)
        Me.EInv_CheckMain.Name = "EInv_CheckMain"
        Me.EInv_CheckMain.Size = New System.Drawing.Size(100, 48)
        Me.EInv_CheckMain.TabIndex = 509
        Me.EInv_CheckMain.Text = "E-Invoice" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Generate"
        Me.EInv_CheckMain.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EInv_CheckMain.UseVisualStyleBackColor = False
        Me.EInv_CheckMain.Visible = False
        '
        'True_Copy_Btn
        '
        Me.True_Copy_Btn.BackColor = System.Drawing.Color.White
        Me.True_Copy_Btn.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.True_Copy_Btn.ForeColor = System.Drawing.Color.Red
        Me.True_Copy_Btn.Location = New System.Drawing.Point(746, 2)
        Me.True_Copy_Btn.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.True_Copy_Btn.Name = "True_Copy_Btn"
        Me.True_Copy_Btn.Size = New System.Drawing.Size(50, 50)
        Me.True_Copy_Btn.TabIndex = 508
        Me.True_Copy_Btn.Tag = "Full Page"
        Me.True_Copy_Btn.Text = "True Copy"
        Me.True_Copy_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.True_Copy_Btn.UseVisualStyleBackColor = False
        '
        'EWayorEInv_Btn
        '
        Me.EWayorEInv_Btn.BackColor = System.Drawing.Color.Aqua
        Me.EWayorEInv_Btn.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EWayorEInv_Btn.ForeColor = System.Drawing.Color.Black
        Me.EWayorEInv_Btn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EWayorEInv_Btn.Location = New System.Drawing.Point(513, 1)
        Me.EWayorEInv_Btn.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.EWayorEInv_Btn.Name = "EWayorEInv_Btn"
        Me.EWayorEInv_Btn.Size = New System.Drawing.Size(50, 50)
        Me.EWayorEInv_Btn.TabIndex = 309
        Me.EWayorEInv_Btn.Tag = "Full Page"
        Me.EWayorEInv_Btn.Text = "E Way"
        Me.EWayorEInv_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.EWayorEInv_Btn.UseVisualStyleBackColor = False
        '
        'MakeNew_Btn
        '
        Me.MakeNew_Btn.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MakeNew_Btn.ForeColor = System.Drawing.Color.Black
        Me.MakeNew_Btn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MakeNew_Btn.Location = New System.Drawing.Point(413, 1)
        Me.MakeNew_Btn.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.MakeNew_Btn.Name = "MakeNew_Btn"
        Me.MakeNew_Btn.Size = New System.Drawing.Size(50, 50)
        Me.MakeNew_Btn.TabIndex = 308
        Me.MakeNew_Btn.Tag = "Full Page"
        Me.MakeNew_Btn.Text = "Clone"
        Me.MakeNew_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.MakeNew_Btn.UseVisualStyleBackColor = True
        '
        'NewButton
        '
        Me.NewButton.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewButton.ForeColor = System.Drawing.Color.Black
        Me.NewButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.NewButton.Location = New System.Drawing.Point(13, 1)
        Me.NewButton.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.NewButton.Name = "NewButton"
        Me.NewButton.Size = New System.Drawing.Size(50, 50)
        Me.NewButton.TabIndex = 0
        Me.NewButton.Tag = "New"
        Me.NewButton.Text = "New"
        Me.NewButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip_ALL.SetToolTip(Me.NewButton, "New")
        Me.NewButton.UseVisualStyleBackColor = True
        '
        'ItemFullPage_BTN
        '
        Me.ItemFullPage_BTN.Enabled = False
        Me.ItemFullPage_BTN.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemFullPage_BTN.ForeColor = System.Drawing.Color.Black
        Me.ItemFullPage_BTN.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ItemFullPage_BTN.Location = New System.Drawing.Point(613, 1)
        Me.ItemFullPage_BTN.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ItemFullPage_BTN.Name = "ItemFullPage_BTN"
        Me.ItemFullPage_BTN.Size = New System.Drawing.Size(50, 50)
        Me.ItemFullPage_BTN.TabIndex = 307
        Me.ItemFullPage_BTN.Tag = "Full Page"
        Me.ItemFullPage_BTN.Text = "Full Page"
        Me.ItemFullPage_BTN.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ItemFullPage_BTN.UseVisualStyleBackColor = True
        '
        'De_ControlButton
        '
        Me.De_ControlButton.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_ControlButton.ForeColor = System.Drawing.Color.Black
        Me.De_ControlButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.De_ControlButton.Location = New System.Drawing.Point(313, 1)
        Me.De_ControlButton.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.De_ControlButton.Name = "De_ControlButton"
        Me.De_ControlButton.Size = New System.Drawing.Size(50, 50)
        Me.De_ControlButton.TabIndex = 305
        Me.De_ControlButton.Tag = "New"
        Me.De_ControlButton.Text = "Control"
        Me.De_ControlButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.De_ControlButton.UseVisualStyleBackColor = True
        '
        'De_ReportButton
        '
        Me.De_ReportButton.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_ReportButton.ForeColor = System.Drawing.Color.Black
        Me.De_ReportButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.De_ReportButton.Location = New System.Drawing.Point(363, 1)
        Me.De_ReportButton.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.De_ReportButton.Name = "De_ReportButton"
        Me.De_ReportButton.Size = New System.Drawing.Size(50, 50)
        Me.De_ReportButton.TabIndex = 306
        Me.De_ReportButton.Tag = "New"
        Me.De_ReportButton.Text = "Report"
        Me.De_ReportButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.De_ReportButton.UseVisualStyleBackColor = True
        '
        'ModifyButton
        '
        Me.ModifyButton.Enabled = False
        Me.ModifyButton.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModifyButton.ForeColor = System.Drawing.Color.Black
        Me.ModifyButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ModifyButton.Location = New System.Drawing.Point(63, 1)
        Me.ModifyButton.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ModifyButton.Name = "ModifyButton"
        Me.ModifyButton.Size = New System.Drawing.Size(50, 50)
        Me.ModifyButton.TabIndex = 1
        Me.ModifyButton.Text = "Modify"
        Me.ModifyButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ModifyButton.UseVisualStyleBackColor = True
        '
        'De_Invoice_Type
        '
        Me.De_Invoice_Type.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Invoice_Type.ForeColor = System.Drawing.Color.Black
        Me.De_Invoice_Type.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.De_Invoice_Type.Location = New System.Drawing.Point(263, 1)
        Me.De_Invoice_Type.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.De_Invoice_Type.Name = "De_Invoice_Type"
        Me.De_Invoice_Type.Size = New System.Drawing.Size(50, 50)
        Me.De_Invoice_Type.TabIndex = 39
        Me.De_Invoice_Type.Text = "Doc New"
        Me.De_Invoice_Type.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.De_Invoice_Type.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Enabled = False
        Me.SaveButton.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.ForeColor = System.Drawing.Color.Black
        Me.SaveButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SaveButton.Location = New System.Drawing.Point(113, 1)
        Me.SaveButton.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(50, 50)
        Me.SaveButton.TabIndex = 2
        Me.SaveButton.Text = "Save"
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'PrintButton
        '
        Me.PrintButton.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.ForeColor = System.Drawing.Color.Black
        Me.PrintButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PrintButton.Location = New System.Drawing.Point(213, 1)
        Me.PrintButton.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(50, 50)
        Me.PrintButton.TabIndex = 4
        Me.PrintButton.Text = "Print"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PrintButton.UseVisualStyleBackColor = True
        '
        'PrintPreviewButton
        '
        Me.PrintPreviewButton.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintPreviewButton.ForeColor = System.Drawing.Color.Black
        Me.PrintPreviewButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PrintPreviewButton.Location = New System.Drawing.Point(163, 1)
        Me.PrintPreviewButton.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PrintPreviewButton.Name = "PrintPreviewButton"
        Me.PrintPreviewButton.Size = New System.Drawing.Size(50, 50)
        Me.PrintPreviewButton.TabIndex = 3
        Me.PrintPreviewButton.Text = "Preview"
        Me.PrintPreviewButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PrintPreviewButton.UseVisualStyleBackColor = True
        '
        'PrintPage_OuterView
        '
        Me.PrintPage_OuterView.BackColor = System.Drawing.Color.Aqua
        Me.PrintPage_OuterView.Controls.Add(Me.DSCBtn)
        Me.PrintPage_OuterView.Controls.Add(Me.PrintSignImage_CB)
        Me.PrintPage_OuterView.Controls.Add(Me.ClosePrintPage_Label)
        Me.PrintPage_OuterView.Controls.Add(Me.OtherPrintSelect_CheckBox)
        Me.PrintPage_OuterView.Controls.Add(Me.MultiPrint_GroupBox11)
        Me.PrintPage_OuterView.Controls.Add(Me.De_OP_5_CheckBox)
        Me.PrintPage_OuterView.Controls.Add(Me.De_OP_4_CheckBox)
        Me.PrintPage_OuterView.Controls.Add(Me.De_OP_3_CheckBox)
        Me.PrintPage_OuterView.Controls.Add(Me.De_OP_2_CheckBox)
        Me.PrintPage_OuterView.Controls.Add(Me.De_OP_1_CheckBox)
        Me.PrintPage_OuterView.Location = New System.Drawing.Point(1203, 118)
        Me.PrintPage_OuterView.Name = "PrintPage_OuterView"
        Me.PrintPage_OuterView.Size = New System.Drawing.Size(203, 121)
        Me.PrintPage_OuterView.TabIndex = 507
        Me.PrintPage_OuterView.TabStop = False
        Me.PrintPage_OuterView.Text = "Print Page"
        Me.PrintPage_OuterView.Visible = False
        '
        'DSCBtn
        '
        Me.DSCBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DSCBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DSCBtn.ForeColor = System.Drawing.Color.White
        Me.DSCBtn.Location = New System.Drawing.Point(156, 44)
        Me.DSCBtn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DSCBtn.Name = "DSCBtn"
        Me.DSCBtn.Size = New System.Drawing.Size(47, 23)
        Me.DSCBtn.TabIndex = 308
        Me.DSCBtn.Tag = "DSC"
        Me.DSCBtn.Text = "DSC"
        Me.ToolTip_ALL.SetToolTip(Me.DSCBtn, "DSC Convertor")
        Me.DSCBtn.UseVisualStyleBackColor = False
        Me.DSCBtn.Visible = False
        '
        'PrintSignImage_CB
        '
        Me.PrintSignImage_CB.AutoSize = True
        Me.PrintSignImage_CB.Location = New System.Drawing.Point(117, 98)
        Me.PrintSignImage_CB.Name = "PrintSignImage_CB"
        Me.PrintSignImage_CB.Size = New System.Drawing.Size(94, 20)
        Me.PrintSignImage_CB.TabIndex = 338
        Me.PrintSignImage_CB.Text = "Sign Image"
        Me.PrintSignImage_CB.UseVisualStyleBackColor = True
        '
        'ClosePrintPage_Label
        '
        Me.ClosePrintPage_Label.AutoSize = True
        Me.ClosePrintPage_Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClosePrintPage_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClosePrintPage_Label.Location = New System.Drawing.Point(181, 0)
        Me.ClosePrintPage_Label.Name = "ClosePrintPage_Label"
        Me.ClosePrintPage_Label.Size = New System.Drawing.Size(17, 18)
        Me.ClosePrintPage_Label.TabIndex = 337
        Me.ClosePrintPage_Label.Text = "X"
        '
        'OtherPrintSelect_CheckBox
        '
        Me.OtherPrintSelect_CheckBox.AutoSize = True
        Me.OtherPrintSelect_CheckBox.BackColor = System.Drawing.Color.Lime
        Me.OtherPrintSelect_CheckBox.Location = New System.Drawing.Point(7, 118)
        Me.OtherPrintSelect_CheckBox.Name = "OtherPrintSelect_CheckBox"
        Me.OtherPrintSelect_CheckBox.Size = New System.Drawing.Size(170, 36)
        Me.OtherPrintSelect_CheckBox.TabIndex = 336
        Me.OtherPrintSelect_CheckBox.Text = "Change To" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " - Print Inspection Report"
        Me.OtherPrintSelect_CheckBox.UseVisualStyleBackColor = False
        Me.OtherPrintSelect_CheckBox.Visible = False
        '
        'MultiPrint_GroupBox11
        '
        Me.MultiPrint_GroupBox11.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.MultiPrint_GroupBox11.Controls.Add(Me.Set_Print_Gen)
        Me.MultiPrint_GroupBox11.Controls.Add(Me.Set_Print_Inter)
        Me.MultiPrint_GroupBox11.Controls.Add(Me.Set_Print_Intra)
        Me.MultiPrint_GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MultiPrint_GroupBox11.Location = New System.Drawing.Point(8, 220)
        Me.MultiPrint_GroupBox11.Name = "MultiPrint_GroupBox11"
        Me.MultiPrint_GroupBox11.Size = New System.Drawing.Size(160, 31)
        Me.MultiPrint_GroupBox11.TabIndex = 323
        Me.MultiPrint_GroupBox11.TabStop = False
        Me.MultiPrint_GroupBox11.Text = "Multi Print Format Style"
        '
        'Set_Print_Gen
        '
        Me.Set_Print_Gen.AutoSize = True
        Me.Set_Print_Gen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Set_Print_Gen.Location = New System.Drawing.Point(14, 22)
        Me.Set_Print_Gen.Name = "Set_Print_Gen"
        Me.Set_Print_Gen.Size = New System.Drawing.Size(76, 19)
        Me.Set_Print_Gen.TabIndex = 266
        Me.Set_Print_Gen.Text = "General"
        Me.Set_Print_Gen.UseVisualStyleBackColor = True
        '
        'Set_Print_Inter
        '
        Me.Set_Print_Inter.AutoSize = True
        Me.Set_Print_Inter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Set_Print_Inter.Location = New System.Drawing.Point(15, 62)
        Me.Set_Print_Inter.Name = "Set_Print_Inter"
        Me.Set_Print_Inter.Size = New System.Drawing.Size(91, 19)
        Me.Set_Print_Inter.TabIndex = 268
        Me.Set_Print_Inter.Text = "Inter State"
        Me.Set_Print_Inter.UseVisualStyleBackColor = True
        '
        'Set_Print_Intra
        '
        Me.Set_Print_Intra.AutoSize = True
        Me.Set_Print_Intra.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Set_Print_Intra.Location = New System.Drawing.Point(14, 41)
        Me.Set_Print_Intra.Name = "Set_Print_Intra"
        Me.Set_Print_Intra.Size = New System.Drawing.Size(91, 19)
        Me.Set_Print_Intra.TabIndex = 267
        Me.Set_Print_Intra.Text = "Intra State"
        Me.Set_Print_Intra.UseVisualStyleBackColor = True
        '
        'De_OP_5_CheckBox
        '
        Me.De_OP_5_CheckBox.AutoSize = True
        Me.De_OP_5_CheckBox.Location = New System.Drawing.Point(6, 98)
        Me.De_OP_5_CheckBox.Name = "De_OP_5_CheckBox"
        Me.De_OP_5_CheckBox.Size = New System.Drawing.Size(94, 20)
        Me.De_OP_5_CheckBox.TabIndex = 4
        Me.De_OP_5_CheckBox.Text = "CheckBox5"
        Me.De_OP_5_CheckBox.UseVisualStyleBackColor = True
        '
        'De_OP_4_CheckBox
        '
        Me.De_OP_4_CheckBox.AutoSize = True
        Me.De_OP_4_CheckBox.Location = New System.Drawing.Point(6, 78)
        Me.De_OP_4_CheckBox.Name = "De_OP_4_CheckBox"
        Me.De_OP_4_CheckBox.Size = New System.Drawing.Size(94, 20)
        Me.De_OP_4_CheckBox.TabIndex = 3
        Me.De_OP_4_CheckBox.Text = "CheckBox4"
        Me.De_OP_4_CheckBox.UseVisualStyleBackColor = True
        '
        'De_OP_3_CheckBox
        '
        Me.De_OP_3_CheckBox.AutoSize = True
        Me.De_OP_3_CheckBox.Location = New System.Drawing.Point(6, 59)
        Me.De_OP_3_CheckBox.Name = "De_OP_3_CheckBox"
        Me.De_OP_3_CheckBox.Size = New System.Drawing.Size(94, 20)
        Me.De_OP_3_CheckBox.TabIndex = 2
        Me.De_OP_3_CheckBox.Text = "CheckBox3"
        Me.De_OP_3_CheckBox.UseVisualStyleBackColor = True
        '
        'De_OP_2_CheckBox
        '
        Me.De_OP_2_CheckBox.AutoSize = True
        Me.De_OP_2_CheckBox.Location = New System.Drawing.Point(6, 38)
        Me.De_OP_2_CheckBox.Name = "De_OP_2_CheckBox"
        Me.De_OP_2_CheckBox.Size = New System.Drawing.Size(94, 20)
        Me.De_OP_2_CheckBox.TabIndex = 1
        Me.De_OP_2_CheckBox.Text = "CheckBox2"
        Me.De_OP_2_CheckBox.UseVisualStyleBackColor = True
        '
        'De_OP_1_CheckBox
        '
        Me.De_OP_1_CheckBox.AutoSize = True
        Me.De_OP_1_CheckBox.Location = New System.Drawing.Point(6, 18)
        Me.De_OP_1_CheckBox.Name = "De_OP_1_CheckBox"
        Me.De_OP_1_CheckBox.Size = New System.Drawing.Size(94, 20)
        Me.De_OP_1_CheckBox.TabIndex = 0
        Me.De_OP_1_CheckBox.Text = "CheckBox1"
        Me.De_OP_1_CheckBox.UseVisualStyleBackColor = True
        '
        'Total_TabControl
        '
        Me.Total_TabControl.Controls.Add(Me.Total_TabPage_Total)
        Me.Total_TabControl.Controls.Add(Me.Total_TabPage_Other)
        Me.Total_TabControl.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_TabControl.Location = New System.Drawing.Point(792, 424)
        Me.Total_TabControl.Name = "Total_TabControl"
        Me.Total_TabControl.SelectedIndex = 0
        Me.Total_TabControl.Size = New System.Drawing.Size(254, 256)
        Me.Total_TabControl.TabIndex = 506
        Me.Total_TabControl.Visible = False
        '
        'Total_TabPage_Total
        '
        Me.Total_TabPage_Total.Controls.Add(Me.Total_Main_DG)
        Me.Total_TabPage_Total.Controls.Add(Me.Total_Main_ListBox)
        Me.Total_TabPage_Total.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_TabPage_Total.Location = New System.Drawing.Point(4, 28)
        Me.Total_TabPage_Total.Name = "Total_TabPage_Total"
        Me.Total_TabPage_Total.Padding = New System.Windows.Forms.Padding(3)
        Me.Total_TabPage_Total.Size = New System.Drawing.Size(246, 224)
        Me.Total_TabPage_Total.TabIndex = 0
        Me.Total_TabPage_Total.Text = "Total"
        Me.Total_TabPage_Total.UseVisualStyleBackColor = True
        '
        'Total_Main_DG
        '
        Me.Total_Main_DG.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Total_Main_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Total_Main_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TG_Name, Me.TG_PerName, Me.TG_TotalAmt, Me.TG_ADName, Me.TG_Priority, Me.TG_DBName, Me.TG_AcNo})
        Me.Total_Main_DG.Location = New System.Drawing.Point(0, 3)
        Me.Total_Main_DG.Name = "Total_Main_DG"
        Me.Total_Main_DG.RowHeadersVisible = False
        Me.Total_Main_DG.Size = New System.Drawing.Size(239, 190)
        Me.Total_Main_DG.TabIndex = 0
        '
        'TG_Name
        '
        Me.TG_Name.HeaderText = "Name"
        Me.TG_Name.Name = "TG_Name"
        Me.TG_Name.Width = 120
        '
        'TG_PerName
        '
        Me.TG_PerName.HeaderText = "% "
        Me.TG_PerName.Name = "TG_PerName"
        Me.TG_PerName.Width = 30
        '
        'TG_TotalAmt
        '
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle71.Format = "N2"
        DataGridViewCellStyle71.NullValue = Nothing
        Me.TG_TotalAmt.DefaultCellStyle = DataGridViewCellStyle71
        Me.TG_TotalAmt.HeaderText = "Total"
        Me.TG_TotalAmt.Name = "TG_TotalAmt"
        Me.TG_TotalAmt.Width = 70
        '
        'TG_ADName
        '
        Me.TG_ADName.HeaderText = "Ad Name"
        Me.TG_ADName.Name = "TG_ADName"
        Me.TG_ADName.Visible = False
        '
        'TG_Priority
        '
        DataGridViewCellStyle72.Format = "N0"
        DataGridViewCellStyle72.NullValue = Nothing
        Me.TG_Priority.DefaultCellStyle = DataGridViewCellStyle72
        Me.TG_Priority.HeaderText = "Priority"
        Me.TG_Priority.Name = "TG_Priority"
        Me.TG_Priority.ReadOnly = True
        Me.TG_Priority.Visible = False
        '
        'TG_DBName
        '
        Me.TG_DBName.HeaderText = "DBName"
        Me.TG_DBName.Name = "TG_DBName"
        Me.TG_DBName.ReadOnly = True
        Me.TG_DBName.Visible = False
        '
        'TG_AcNo
        '
        Me.TG_AcNo.HeaderText = "A/C No"
        Me.TG_AcNo.Name = "TG_AcNo"
        Me.TG_AcNo.Visible = False
        '
        'Total_Main_ListBox
        '
        Me.Total_Main_ListBox.FormattingEnabled = True
        Me.Total_Main_ListBox.ItemHeight = 15
        Me.Total_Main_ListBox.Location = New System.Drawing.Point(7, 239)
        Me.Total_Main_ListBox.Name = "Total_Main_ListBox"
        Me.Total_Main_ListBox.Size = New System.Drawing.Size(168, 19)
        Me.Total_Main_ListBox.TabIndex = 2
        '
        'Total_TabPage_Other
        '
        Me.Total_TabPage_Other.Controls.Add(Me.Error_Text)
        Me.Total_TabPage_Other.Controls.Add(Me.De_SplitTax_GroupBox2)
        Me.Total_TabPage_Other.Controls.Add(Me.ShowOtherTotal_Col_CBx)
        Me.Total_TabPage_Other.Location = New System.Drawing.Point(4, 28)
        Me.Total_TabPage_Other.Name = "Total_TabPage_Other"
        Me.Total_TabPage_Other.Padding = New System.Windows.Forms.Padding(3)
        Me.Total_TabPage_Other.Size = New System.Drawing.Size(246, 224)
        Me.Total_TabPage_Other.TabIndex = 1
        Me.Total_TabPage_Other.Text = "Other"
        Me.Total_TabPage_Other.UseVisualStyleBackColor = True
        '
        'Error_Text
        '
        Me.Error_Text.Location = New System.Drawing.Point(232, 13)
        Me.Error_Text.Multiline = True
        Me.Error_Text.Name = "Error_Text"
        Me.Error_Text.Size = New System.Drawing.Size(141, 92)
        Me.Error_Text.TabIndex = 318
        '
        'De_SplitTax_GroupBox2
        '
        Me.De_SplitTax_GroupBox2.Controls.Add(Me.De_SplitTax__DataGridView)
        Me.De_SplitTax_GroupBox2.Controls.Add(Me.CloseButton1)
        Me.De_SplitTax_GroupBox2.Controls.Add(Me.De_SplitTax_ListBox)
        Me.De_SplitTax_GroupBox2.Location = New System.Drawing.Point(14, 100)
        Me.De_SplitTax_GroupBox2.Name = "De_SplitTax_GroupBox2"
        Me.De_SplitTax_GroupBox2.Size = New System.Drawing.Size(382, 198)
        Me.De_SplitTax_GroupBox2.TabIndex = 317
        Me.De_SplitTax_GroupBox2.TabStop = False
        Me.De_SplitTax_GroupBox2.Text = "Tax_1_Details"
        '
        'De_SplitTax__DataGridView
        '
        Me.De_SplitTax__DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_SplitTax__DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.De_Split_Tax_AcNo, Me.De_Split_Tax_TaxName, Me.De_Split_Tax_Amount, Me.De_Split_Tax_Percent, Me.De_Split_CheckSave})
        Me.De_SplitTax__DataGridView.Location = New System.Drawing.Point(3, 24)
        Me.De_SplitTax__DataGridView.Name = "De_SplitTax__DataGridView"
        Me.De_SplitTax__DataGridView.RowTemplate.Height = 24
        Me.De_SplitTax__DataGridView.Size = New System.Drawing.Size(363, 174)
        Me.De_SplitTax__DataGridView.TabIndex = 0
        '
        'De_Split_Tax_AcNo
        '
        Me.De_Split_Tax_AcNo.HeaderText = "AcNo"
        Me.De_Split_Tax_AcNo.Name = "De_Split_Tax_AcNo"
        Me.De_Split_Tax_AcNo.Width = 50
        '
        'De_Split_Tax_TaxName
        '
        Me.De_Split_Tax_TaxName.HeaderText = "Tax Name"
        Me.De_Split_Tax_TaxName.Name = "De_Split_Tax_TaxName"
        Me.De_Split_Tax_TaxName.Width = 200
        '
        'De_Split_Tax_Amount
        '
        Me.De_Split_Tax_Amount.HeaderText = "Amount"
        Me.De_Split_Tax_Amount.Name = "De_Split_Tax_Amount"
        '
        'De_Split_Tax_Percent
        '
        Me.De_Split_Tax_Percent.HeaderText = "Percent"
        Me.De_Split_Tax_Percent.Name = "De_Split_Tax_Percent"
        '
        'De_Split_CheckSave
        '
        Me.De_Split_CheckSave.HeaderText = "CheckSave"
        Me.De_Split_CheckSave.Name = "De_Split_CheckSave"
        '
        'CloseButton1
        '
        Me.CloseButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseButton1.Location = New System.Drawing.Point(404, -1)
        Me.CloseButton1.Name = "CloseButton1"
        Me.CloseButton1.Size = New System.Drawing.Size(23, 23)
        Me.CloseButton1.TabIndex = 1
        Me.CloseButton1.Text = "X"
        Me.CloseButton1.UseVisualStyleBackColor = True
        '
        'De_SplitTax_ListBox
        '
        Me.De_SplitTax_ListBox.BackColor = System.Drawing.Color.LightSeaGreen
        Me.De_SplitTax_ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_SplitTax_ListBox.FormattingEnabled = True
        Me.De_SplitTax_ListBox.ItemHeight = 16
        Me.De_SplitTax_ListBox.Location = New System.Drawing.Point(307, 43)
        Me.De_SplitTax_ListBox.Name = "De_SplitTax_ListBox"
        Me.De_SplitTax_ListBox.Size = New System.Drawing.Size(102, 20)
        Me.De_SplitTax_ListBox.TabIndex = 269
        '
        'ShowOtherTotal_Col_CBx
        '
        Me.ShowOtherTotal_Col_CBx.AutoSize = True
        Me.ShowOtherTotal_Col_CBx.Location = New System.Drawing.Point(12, 27)
        Me.ShowOtherTotal_Col_CBx.Name = "ShowOtherTotal_Col_CBx"
        Me.ShowOtherTotal_Col_CBx.Size = New System.Drawing.Size(193, 23)
        Me.ShowOtherTotal_Col_CBx.TabIndex = 0
        Me.ShowOtherTotal_Col_CBx.Text = "Show Other Total Columns"
        Me.ShowOtherTotal_Col_CBx.UseVisualStyleBackColor = True
        '
        'MFooter_Panel
        '
        Me.MFooter_Panel.BackColor = System.Drawing.Color.LightGray
        Me.MFooter_Panel.Controls.Add(Me.De_Total_DataGridView4)
        Me.MFooter_Panel.Controls.Add(Me.LoginPanel1)
        Me.MFooter_Panel.Location = New System.Drawing.Point(61, 686)
        Me.MFooter_Panel.Name = "MFooter_Panel"
        Me.MFooter_Panel.Size = New System.Drawing.Size(1367, 62)
        Me.MFooter_Panel.TabIndex = 505
        Me.MFooter_Panel.Visible = False
        '
        'De_Total_DataGridView4
        '
        Me.De_Total_DataGridView4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.De_Total_DataGridView4.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle73.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle73.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle73.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle73.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle73.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Total_DataGridView4.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle73
        Me.De_Total_DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_Total_DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.De_Tot_Gross_Total, Me.De_Tot_Qty, Me.De_Tot_Basic, Me.De_Tot_FC, Me.De_Tot_Disc_1, Me.De_Tot_Disc_2, Me.De_Tot_Disc_3, Me.De_Tot_Adjust, Me.De_Tot_Disc, Me.De_Tot_Total_Amount, Me.De_Tot_Cgst, Me.De_Tot_Sgst, Me.De_Tot_Igst, Me.De_Tot_ACess, Me.De_Tot_Cess, Me.De_Tot_TotalCess, Me.De_Tot_Tax1, Me.De_Tot_Tax2, Me.De_Tot_Tax3, Me.De_Tot_Tax4, Me.De_Tot_Tax5, Me.De_Tot_Total_GST_Tax, Me.De_Tot_Total_Tax, Me.De_Tot_Recover_Amt, Me.De_Tot_Rounded, Me.De_Tot_MRP, Me.De_Tot_GA_Add, Me.De_Tot_Save, Me.De_Tot_Paid, Me.De_Tot_Bal, Me.De_Tot_GA_Round, Me.De_Tot_Int_Extra_1, Me.De_Tot_Int_Extra_2, Me.De_Tot_Kgs, Me.De_Tot_Products, Me.De_Tot_TCS_Percent, Me.De_Tot_TCS, Me.De_Tot_GrossWithoutTCS, Me.De_Tot_Dec_Gross_Total, Me.De_Tot_SumTax1_2_3, Me.De_Tot_SumTax_4_5, Me.De_Tot_Bil_Profit})
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle74.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle74.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle74.SelectionBackColor = System.Drawing.Color.Aqua
        DataGridViewCellStyle74.SelectionForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle74.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.De_Total_DataGridView4.DefaultCellStyle = DataGridViewCellStyle74
        Me.De_Total_DataGridView4.EnableHeadersVisualStyles = False
        Me.De_Total_DataGridView4.GridColor = System.Drawing.Color.Black
        Me.De_Total_DataGridView4.Location = New System.Drawing.Point(-1, -1)
        Me.De_Total_DataGridView4.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Total_DataGridView4.Name = "De_Total_DataGridView4"

    End Sub

End Class
