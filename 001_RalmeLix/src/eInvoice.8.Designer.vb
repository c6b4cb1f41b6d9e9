Partial Class eInvoice
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DateTimePicker1.Location = New System.Drawing.Point(706, 181)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(20, 22)
        Me.DateTimePicker1.TabIndex = 315
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(593, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 16)
        Me.Label2.TabIndex = 267
        Me.Label2.Text = "State Code"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(558, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 16)
        Me.Label3.TabIndex = 261
        Me.Label3.Text = "ID"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(2, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(54, 16)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "Shipper"
        '
        'TabControl_Name
        '
        Me.TabControl_Name.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.TabControl_Name.Controls.Add(Me.TabControl_Customer)
        Me.TabControl_Name.Controls.Add(Me.TabPage_CV_Add1)
        Me.TabControl_Name.Location = New System.Drawing.Point(0, 106)
        Me.TabControl_Name.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabControl_Name.Multiline = True
        Me.TabControl_Name.Name = "TabControl_Name"
        Me.TabControl_Name.SelectedIndex = 0
        Me.TabControl_Name.Size = New System.Drawing.Size(1498, 316)
        Me.TabControl_Name.TabIndex = 496
        Me.TabControl_Name.Visible = False
        '
        'TabControl_Customer
        '
        Me.TabControl_Customer.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.TabControl_Customer.Controls.Add(Me.DE_VC_TabControl2)
        Me.TabControl_Customer.Controls.Add(Me.DM_Panel1)
        Me.TabControl_Customer.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl_Customer.Location = New System.Drawing.Point(25, 4)
        Me.TabControl_Customer.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabControl_Customer.Name = "TabControl_Customer"
        Me.TabControl_Customer.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabControl_Customer.Size = New System.Drawing.Size(1469, 308)
        Me.TabControl_Customer.TabIndex = 0
        Me.TabControl_Customer.Text = "Address Tab"
        '
        'DE_VC_TabControl2
        '
        Me.DE_VC_TabControl2.Controls.Add(Me.SODC_TabControl)
        Me.DE_VC_TabControl2.Controls.Add(Me.TabPage17)
        Me.DE_VC_TabControl2.Controls.Add(Me.TabPage18)
        Me.DE_VC_TabControl2.Location = New System.Drawing.Point(0, -1)
        Me.DE_VC_TabControl2.Name = "DE_VC_TabControl2"
        Me.DE_VC_TabControl2.SelectedIndex = 0
        Me.DE_VC_TabControl2.Size = New System.Drawing.Size(1421, 307)
        Me.DE_VC_TabControl2.TabIndex = 508
        '
        'SODC_TabControl
        '
        Me.SODC_TabControl.BackColor = System.Drawing.Color.Gainsboro
        Me.SODC_TabControl.Controls.Add(Me.Cancel_EwayBill_LB)
        Me.SODC_TabControl.Controls.Add(Me.CountNo_LB)
        Me.SODC_TabControl.Controls.Add(Me.GST_QrCode_Picture)
        Me.SODC_TabControl.Controls.Add(Me.NewNoLB)
        Me.SODC_TabControl.Controls.Add(Me.CountryTB)
        Me.SODC_TabControl.Controls.Add(Me.J_Mail_ID)
        Me.SODC_TabControl.Controls.Add(Me.InterStateorLocal_TB)
        Me.SODC_TabControl.Controls.Add(Me.Label16)
        Me.SODC_TabControl.Controls.Add(Me.Ref_Help_ListBox)
        Me.SODC_TabControl.Controls.Add(Me.CV_Label)
        Me.SODC_TabControl.Controls.Add(Me.Bal_TextBox)
        Me.SODC_TabControl.Controls.Add(Me.De_MainGroupBox2)
        Me.SODC_TabControl.Controls.Add(Me.De_Name_TB)
        Me.SODC_TabControl.Controls.Add(Me.Label147)
        Me.SODC_TabControl.Controls.Add(Me.J_MobileNo)
        Me.SODC_TabControl.Controls.Add(Me.Label52)
        Me.SODC_TabControl.Controls.Add(Me.Cust_Update_Button)
        Me.SODC_TabControl.Controls.Add(Me.Tran_Ref_Help_DataGridView)
        Me.SODC_TabControl.Controls.Add(Me.Label127)
        Me.SODC_TabControl.Controls.Add(Me.Cust_ID)
        Me.SODC_TabControl.Controls.Add(Me.Label60)
        Me.SODC_TabControl.Controls.Add(Me.CityTB)
        Me.SODC_TabControl.Controls.Add(Me.J_GSTNo)
        Me.SODC_TabControl.Controls.Add(Me.Label26)
        Me.SODC_TabControl.Controls.Add(Me.Label113)
        Me.SODC_TabControl.Controls.Add(Me.J_Address)
        Me.SODC_TabControl.Controls.Add(Me.Label125)
        Me.SODC_TabControl.Controls.Add(Me.ZipTB)
        Me.SODC_TabControl.Controls.Add(Me.Label124)
        Me.SODC_TabControl.Controls.Add(Me.StateTB)
        Me.SODC_TabControl.Controls.Add(Me.State_Code)
        Me.SODC_TabControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SODC_TabControl.Location = New System.Drawing.Point(4, 27)
        Me.SODC_TabControl.Name = "SODC_TabControl"
        Me.SODC_TabControl.Padding = New System.Windows.Forms.Padding(3)
        Me.SODC_TabControl.Size = New System.Drawing.Size(1413, 276)
        Me.SODC_TabControl.TabIndex = 0
        Me.SODC_TabControl.Text = "Billed To"
        '
        'Cancel_EwayBill_LB
        '
        Me.Cancel_EwayBill_LB.AutoSize = True
        Me.Cancel_EwayBill_LB.BackColor = System.Drawing.Color.Red
        Me.Cancel_EwayBill_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel_EwayBill_LB.ForeColor = System.Drawing.Color.White
        Me.Cancel_EwayBill_LB.Location = New System.Drawing.Point(571, 157)
        Me.Cancel_EwayBill_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Cancel_EwayBill_LB.Name = "Cancel_EwayBill_LB"
        Me.Cancel_EwayBill_LB.Size = New System.Drawing.Size(131, 24)
        Me.Cancel_EwayBill_LB.TabIndex = 519
        Me.Cancel_EwayBill_LB.Text = "CANCELLED"
        Me.Cancel_EwayBill_LB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CountNo_LB
        '
        Me.CountNo_LB.AutoSize = True
        Me.CountNo_LB.BackColor = System.Drawing.Color.White
        Me.CountNo_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountNo_LB.Location = New System.Drawing.Point(628, 135)
        Me.CountNo_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CountNo_LB.Name = "CountNo_LB"
        Me.CountNo_LB.Size = New System.Drawing.Size(14, 16)
        Me.CountNo_LB.TabIndex = 518
        Me.CountNo_LB.Text = "1"
        Me.CountNo_LB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GST_QrCode_Picture
        '
        Me.GST_QrCode_Picture.BackColor = System.Drawing.Color.White
        Me.GST_QrCode_Picture.Location = New System.Drawing.Point(575, 84)
        Me.GST_QrCode_Picture.Name = "GST_QrCode_Picture"
        Me.GST_QrCode_Picture.Size = New System.Drawing.Size(120, 120)
        Me.GST_QrCode_Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GST_QrCode_Picture.TabIndex = 508
        Me.GST_QrCode_Picture.TabStop = False
        '
        'NewNoLB
        '
        Me.NewNoLB.AutoSize = True
        Me.NewNoLB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewNoLB.Location = New System.Drawing.Point(592, 65)
        Me.NewNoLB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NewNoLB.Name = "NewNoLB"
        Me.NewNoLB.Size = New System.Drawing.Size(68, 16)
        Me.NewNoLB.TabIndex = 507
        Me.NewNoLB.Text = "NewNoLB"
        '
        'CountryTB
        '
        Me.CountryTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountryTB.FormattingEnabled = True
        Me.CountryTB.Location = New System.Drawing.Point(308, 55)
        Me.CountryTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CountryTB.Name = "CountryTB"
        Me.CountryTB.Size = New System.Drawing.Size(253, 24)
        Me.CountryTB.TabIndex = 506
        Me.CountryTB.TabStop = False
        Me.CountryTB.Text = "INDIA"
        '
        'J_Mail_ID
        '
        Me.J_Mail_ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.J_Mail_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J_Mail_ID.Location = New System.Drawing.Point(350, 179)
        Me.J_Mail_ID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.J_Mail_ID.MaxLength = 50
        Me.J_Mail_ID.Name = "J_Mail_ID"
        Me.J_Mail_ID.Size = New System.Drawing.Size(213, 22)
        Me.J_Mail_ID.TabIndex = 503
        '
        'InterStateorLocal_TB
        '
        Me.InterStateorLocal_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterStateorLocal_TB.ForeColor = System.Drawing.Color.Black
        Me.InterStateorLocal_TB.Location = New System.Drawing.Point(364, 29)
        Me.InterStateorLocal_TB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.InterStateorLocal_TB.Name = "InterStateorLocal_TB"
        Me.InterStateorLocal_TB.Size = New System.Drawing.Size(134, 26)
        Me.InterStateorLocal_TB.TabIndex = 501
        Me.InterStateorLocal_TB.Text = "Intra State Code"
        Me.InterStateorLocal_TB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(288, 181)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 16)
        Me.Label16.TabIndex = 504
        Me.Label16.Text = "Mail ID"
        '
        'Ref_Help_ListBox
        '
        Me.Ref_Help_ListBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Ref_Help_ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ref_Help_ListBox.FormattingEnabled = True
        Me.Ref_Help_ListBox.ItemHeight = 16
        Me.Ref_Help_ListBox.Location = New System.Drawing.Point(907, 176)
        Me.Ref_Help_ListBox.Name = "Ref_Help_ListBox"
        Me.Ref_Help_ListBox.Size = New System.Drawing.Size(253, 52)
        Me.Ref_Help_ListBox.TabIndex = 502
        Me.Ref_Help_ListBox.Visible = False
        '
        'CV_Label
        '
        Me.CV_Label.AutoSize = True
        Me.CV_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CV_Label.Location = New System.Drawing.Point(10, 9)
        Me.CV_Label.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CV_Label.Name = "CV_Label"
        Me.CV_Label.Size = New System.Drawing.Size(64, 16)
        Me.CV_Label.TabIndex = 121
        Me.CV_Label.Text = "Customer"
        '
        'Bal_TextBox
        '
        Me.Bal_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bal_TextBox.Location = New System.Drawing.Point(590, 36)
        Me.Bal_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Bal_TextBox.Name = "Bal_TextBox"
        Me.Bal_TextBox.ReadOnly = True
        Me.Bal_TextBox.Size = New System.Drawing.Size(115, 22)
        Me.Bal_TextBox.TabIndex = 496
        Me.Bal_TextBox.TabStop = False
        Me.Bal_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'De_MainGroupBox2
        '
        Me.De_MainGroupBox2.BackColor = System.Drawing.Color.Red
        Me.De_MainGroupBox2.Controls.Add(Me.CellMa3)
        Me.De_MainGroupBox2.Controls.Add(Me.De_Main_DataGrid_ListBox)
        Me.De_MainGroupBox2.Controls.Add(Me.De_Main_DataGridView)
        Me.De_MainGroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_MainGroupBox2.Location = New System.Drawing.Point(710, 2)
        Me.De_MainGroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.De_MainGroupBox2.Name = "De_MainGroupBox2"
        Me.De_MainGroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.De_MainGroupBox2.Size = New System.Drawing.Size(622, 153)
        Me.De_MainGroupBox2.TabIndex = 496
        Me.De_MainGroupBox2.TabStop = False
        '
        'CellMa3
        '
        Me.CellMa3.BackColor = System.Drawing.Color.Black
        Me.CellMa3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CellMa3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellMa3.ForeColor = System.Drawing.Color.White
        Me.CellMa3.Location = New System.Drawing.Point(336, 116)
        Me.CellMa3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CellMa3.Name = "CellMa3"
        Me.CellMa3.Size = New System.Drawing.Size(125, 15)
        Me.CellMa3.TabIndex = 267
        Me.CellMa3.Visible = False
        '
        'De_Main_DataGrid_ListBox
        '
        Me.De_Main_DataGrid_ListBox.BackColor = System.Drawing.Color.LightSeaGreen
        Me.De_Main_DataGrid_ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Main_DataGrid_ListBox.FormattingEnabled = True
        Me.De_Main_DataGrid_ListBox.ItemHeight = 16
        Me.De_Main_DataGrid_ListBox.Location = New System.Drawing.Point(893, 59)
        Me.De_Main_DataGrid_ListBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Main_DataGrid_ListBox.Name = "De_Main_DataGrid_ListBox"
        Me.De_Main_DataGrid_ListBox.Size = New System.Drawing.Size(103, 52)
        Me.De_Main_DataGrid_ListBox.TabIndex = 266
        '
        'De_Main_DataGridView
        '
        Me.De_Main_DataGridView.AllowUserToOrderColumns = True
        Me.De_Main_DataGridView.BackgroundColor = System.Drawing.Color.White
        Me.De_Main_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_Main_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DeF_DbName, Me.DeF_Priority, Me.DeF_Display, Me.DeF_Value, Me.Def_SValue, Me.Def_Type, Me.Def_DefaultValue, Me.Def_HelpCell, Me.Def_NotEmpty})
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Main_DataGridView.DefaultCellStyle = DataGridViewCellStyle36
        Me.De_Main_DataGridView.Location = New System.Drawing.Point(5, 0)
        Me.De_Main_DataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Main_DataGridView.Name = "De_Main_DataGridView"
        Me.De_Main_DataGridView.RowTemplate.Height = 24
        Me.De_Main_DataGridView.Size = New System.Drawing.Size(444, 82)
        Me.De_Main_DataGridView.TabIndex = 22
        '
        'DeF_DbName
        '
        Me.DeF_DbName.HeaderText = "DBName"
        Me.DeF_DbName.Name = "DeF_DbName"
        Me.DeF_DbName.Visible = False
        '
        'DeF_Priority
        '
        Me.DeF_Priority.HeaderText = "Pri"
        Me.DeF_Priority.Name = "DeF_Priority"
        Me.DeF_Priority.Visible = False
        '
        'DeF_Display
        '
        Me.DeF_Display.HeaderText = "Display"
        Me.DeF_Display.Name = "DeF_Display"
        Me.DeF_Display.ReadOnly = True
        '
        'DeF_Value
        '
        Me.DeF_Value.HeaderText = "Value"
        Me.DeF_Value.Name = "DeF_Value"
        '
        'Def_SValue
        '
        Me.Def_SValue.HeaderText = "SValue"
        Me.Def_SValue.Name = "Def_SValue"
        Me.Def_SValue.Visible = False
        '
        'Def_Type
        '
        Me.Def_Type.HeaderText = "Def_Type"
        Me.Def_Type.Name = "Def_Type"
        Me.Def_Type.Visible = False
        '
        'Def_DefaultValue
        '
        Me.Def_DefaultValue.HeaderText = "Default Value"
        Me.Def_DefaultValue.Name = "Def_DefaultValue"
        Me.Def_DefaultValue.Visible = False
        '
        'Def_HelpCell
        '
        Me.Def_HelpCell.HeaderText = "Help Cell"
        Me.Def_HelpCell.Name = "Def_HelpCell"
        Me.Def_HelpCell.Visible = False
        '
        'Def_NotEmpty
        '
        Me.Def_NotEmpty.HeaderText = "NotEmpty"
        Me.Def_NotEmpty.Name = "Def_NotEmpty"
        Me.Def_NotEmpty.Visible = False
        '
        'De_Name_TB
        '
        Me.De_Name_TB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.De_Name_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Name_TB.Location = New System.Drawing.Point(111, 5)
        Me.De_Name_TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Name_TB.Name = "De_Name_TB"
        Me.De_Name_TB.Size = New System.Drawing.Size(450, 22)
        Me.De_Name_TB.TabIndex = 0
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label147.Location = New System.Drawing.Point(561, 38)
        Me.Label147.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(27, 16)
        Me.Label147.TabIndex = 495
        Me.Label147.Text = "Bal"
        '
        'J_MobileNo
        '
        Me.J_MobileNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.J_MobileNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J_MobileNo.Location = New System.Drawing.Point(112, 179)
        Me.J_MobileNo.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.J_MobileNo.MaxLength = 12
        Me.J_MobileNo.Name = "J_MobileNo"
        Me.J_MobileNo.Size = New System.Drawing.Size(158, 22)
        Me.J_MobileNo.TabIndex = 1
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(11, 181)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(69, 16)
        Me.Label52.TabIndex = 118
        Me.Label52.Text = "Mobile No"
        '
        'Cust_Update_Button
        '
        Me.Cust_Update_Button.BackColor = System.Drawing.Color.Black
        Me.Cust_Update_Button.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cust_Update_Button.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Cust_Update_Button.Location = New System.Drawing.Point(7, 107)
        Me.Cust_Update_Button.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cust_Update_Button.Name = "Cust_Update_Button"
        Me.Cust_Update_Button.Size = New System.Drawing.Size(83, 39)
        Me.Cust_Update_Button.TabIndex = 311
        Me.Cust_Update_Button.TabStop = False
        Me.Cust_Update_Button.Text = "Save Customer"
        Me.Cust_Update_Button.UseVisualStyleBackColor = False
        '
        'Tran_Ref_Help_DataGridView
        '
        Me.Tran_Ref_Help_DataGridView.AllowUserToDeleteRows = False
        Me.Tran_Ref_Help_DataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tran_Ref_Help_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Tran_Ref_Help_DataGridView.DefaultCellStyle = DataGridViewCellStyle37
        Me.Tran_Ref_Help_DataGridView.Location = New System.Drawing.Point(803, 175)
        Me.Tran_Ref_Help_DataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.Tran_Ref_Help_DataGridView.Name = "Tran_Ref_Help_DataGridView"
        Me.Tran_Ref_Help_DataGridView.ReadOnly = True
        Me.Tran_Ref_Help_DataGridView.RowHeadersVisible = False
        Me.Tran_Ref_Help_DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Tran_Ref_Help_DataGridView.Size = New System.Drawing.Size(76, 94)
        Me.Tran_Ref_Help_DataGridView.TabIndex = 517
        Me.Tran_Ref_Help_DataGridView.Visible = False
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(565, 8)
        Me.Label127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(20, 16)
        Me.Label127.TabIndex = 308
        Me.Label127.Text = "ID"
        '
        'Cust_ID
        '
        Me.Cust_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cust_ID.Location = New System.Drawing.Point(589, 6)
        Me.Cust_ID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cust_ID.Name = "Cust_ID"
        Me.Cust_ID.ReadOnly = True
        Me.Cust_ID.Size = New System.Drawing.Size(115, 22)
        Me.Cust_ID.TabIndex = 309
        Me.Cust_ID.TabStop = False
        Me.Cust_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(10, 81)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(58, 16)
        Me.Label60.TabIndex = 123
        Me.Label60.Text = "Address"
        '
        'CityTB
        '
        Me.CityTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityTB.FormattingEnabled = True
        Me.CityTB.Location = New System.Drawing.Point(110, 152)
        Me.CityTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CityTB.Name = "CityTB"
        Me.CityTB.Size = New System.Drawing.Size(230, 24)
        Me.CityTB.TabIndex = 3
        '
        'J_GSTNo
        '
        Me.J_GSTNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.J_GSTNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.J_GSTNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J_GSTNo.Location = New System.Drawing.Point(110, 30)
        Me.J_GSTNo.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.J_GSTNo.MaxLength = 15
        Me.J_GSTNo.Name = "J_GSTNo"
        Me.J_GSTNo.Size = New System.Drawing.Size(190, 22)
        Me.J_GSTNo.TabIndex = 8
        Me.J_GSTNo.TabStop = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(9, 32)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(56, 16)
        Me.Label26.TabIndex = 269
        Me.Label26.Text = "GST No"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(10, 62)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(38, 16)
        Me.Label113.TabIndex = 306
        Me.Label113.Text = "State"
        '
        'J_Address
        '
        Me.J_Address.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.J_Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J_Address.Location = New System.Drawing.Point(111, 83)
        Me.J_Address.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.J_Address.MaxLength = 199
        Me.J_Address.Multiline = True
        Me.J_Address.Name = "J_Address"
        Me.J_Address.Size = New System.Drawing.Size(450, 63)
        Me.J_Address.TabIndex = 2
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(344, 155)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(62, 16)
        Me.Label125.TabIndex = 305
        Me.Label125.Text = "Zip Code"
        '
        'ZipTB
        '
        Me.ZipTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipTB.Location = New System.Drawing.Point(425, 151)
        Me.ZipTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZipTB.Name = "ZipTB"
        Me.ZipTB.Size = New System.Drawing.Size(138, 22)
        Me.ZipTB.TabIndex = 4
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(10, 158)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(73, 16)
        Me.Label124.TabIndex = 304
        Me.Label124.Text = "City/District"
        '
        'StateTB
        '
        Me.StateTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateTB.FormattingEnabled = True
        Me.StateTB.Items.AddRange(New Object() {"Andhra Pradesh", "Andhra Pradesh (New)", "Andaman and Nicobar Islands", "Arunachal Pradesh", "Assam", "Bihar", "Chandigarh", "Chhattisgarh", "Dadar and Nagar Haveli", "Daman and Diu", "Delhi", "Goa", "Gujarat", "Haryana", "Himachal Pradesh", "Jammu and Kashmir", "Jharkhand", "Karnataka", "Kerala", "Lakshadweep", "Madhya Pradesh", "Maharashtra", "Manipur", "Meghalaya", "Mizoram", "Nagaland", "Odisha", "Pondicherry", "Punjab", "Rajasthan", "Sikkim", "Tamil Nadu", "Telangana", "Tripura", "Uttar Pradesh", "Uttarakhand", "West Bangal"})
        Me.StateTB.Location = New System.Drawing.Point(110, 55)
        Me.StateTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.StateTB.Name = "StateTB"
        Me.StateTB.Size = New System.Drawing.Size(190, 24)
        Me.StateTB.TabIndex = 7
        Me.StateTB.TabStop = False
        Me.StateTB.Text = "Tamil Nadu"
        '
        'State_Code
        '
        Me.State_Code.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.State_Code.FormattingEnabled = True
        Me.State_Code.Items.AddRange(New Object() {"28", "37", "35", "12", "18", "10", "04", "22", "26", "25", "07", "30", "24", "06", "02", "01", "20", "29", "32", "31", "23", "27", "14", "17", "15", "13", "21", "34", "03", "08", "11", "33", "36", "16", "09", "05", "19"})
        Me.State_Code.Location = New System.Drawing.Point(502, 29)
        Me.State_Code.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.State_Code.Name = "State_Code"
        Me.State_Code.Size = New System.Drawing.Size(58, 24)
        Me.State_Code.TabIndex = 302
        Me.State_Code.TabStop = False
        Me.State_Code.Text = "33"
        '
        'TabPage18
        '
        Me.TabPage18.BackColor = System.Drawing.Color.LightCyan
        Me.TabPage18.Controls.Add(Me.Panel2)
        Me.TabPage18.Controls.Add(Me.Export_Details_GroupBox)
        Me.TabPage18.Location = New System.Drawing.Point(4, 27)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(1413, 276)
        Me.TabPage18.TabIndex = 2
        Me.TabPage18.Text = "Despatch"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel2.Controls.Add(Me.ComboBox5)
        Me.Panel2.Controls.Add(Me.TextBox11)
        Me.Panel2.Controls.Add(Me.Label40)
        Me.Panel2.Controls.Add(Me.Label42)
        Me.Panel2.Controls.Add(Me.TextBox13)
        Me.Panel2.Controls.Add(Me.TextBox14)
        Me.Panel2.Controls.Add(Me.Label44)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Label48)
        Me.Panel2.Controls.Add(Me.TextBox15)
        Me.Panel2.Controls.Add(Me.Label54)
        Me.Panel2.Controls.Add(Me.ComboBox6)
        Me.Panel2.Controls.Add(Me.TextBox16)
        Me.Panel2.Controls.Add(Me.Label55)
        Me.Panel2.Controls.Add(Me.Label57)
        Me.Panel2.Controls.Add(Me.Label58)
        Me.Panel2.Controls.Add(Me.TextBox17)
        Me.Panel2.Controls.Add(Me.Label59)
        Me.Panel2.Controls.Add(Me.TextBox18)
        Me.Panel2.Controls.Add(Me.Label61)
        Me.Panel2.Controls.Add(Me.ComboBox7)
        Me.Panel2.Controls.Add(Me.ComboBox8)
        Me.Panel2.Enabled = False
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(644, 247)
        Me.Panel2.TabIndex = 531
        '
        'ComboBox5
        '
        Me.ComboBox5.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(349, 58)
        Me.ComboBox5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(211, 26)
        Me.ComboBox5.TabIndex = 530
        Me.ComboBox5.TabStop = False
        Me.ComboBox5.Text = "INDIA"
        '
        'TextBox11
        '
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox11.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(349, 180)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox11.MaxLength = 50
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(213, 23)
        Me.TextBox11.TabIndex = 528
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(288, 182)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(48, 18)
        Me.Label40.TabIndex = 529
        Me.Label40.Text = "Mail ID"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(8, 9)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(98, 18)
        Me.Label42.TabIndex = 515
        Me.Label42.Text = "Despatch Name"
        '
        'TextBox13
        '
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox13.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(110, 5)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(345, 23)
        Me.TextBox13.TabIndex = 507
        '
        'TextBox14
        '
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox14.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(112, 180)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox14.MaxLength = 10
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(158, 23)
        Me.TextBox14.TabIndex = 508
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(10, 182)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(65, 18)
        Me.Label44.TabIndex = 514
        Me.Label44.Text = "Mobile No"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Black
        Me.Button3.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button3.Location = New System.Drawing.Point(7, 114)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(83, 32)
        Me.Button3.TabIndex = 525
        Me.Button3.TabStop = False
        Me.Button3.Text = "Update"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(454, 6)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(20, 18)
        Me.Label48.TabIndex = 523
        Me.Label48.Text = "ID"
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(478, 4)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(82, 23)
        Me.TextBox15.TabIndex = 524
        Me.TextBox15.TabStop = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(8, 88)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(54, 18)
        Me.Label54.TabIndex = 516
        Me.Label54.Text = "Address"
        '
        'ComboBox6
        '
        Me.ComboBox6.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(109, 150)
        Me.ComboBox6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(230, 26)
        Me.ComboBox6.TabIndex = 510
        '
        'TextBox16
        '
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox16.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(109, 32)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox16.MaxLength = 15
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(227, 23)
        Me.TextBox16.TabIndex = 513
        Me.TextBox16.TabStop = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(409, 35)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(72, 18)
        Me.Label55.TabIndex = 522
        Me.Label55.Text = "State Code"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(7, 34)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(51, 18)
        Me.Label57.TabIndex = 517
        Me.Label57.Text = "GST No"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(8, 65)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(91, 18)
        Me.Label58.TabIndex = 521
        Me.Label58.Text = "State/Country"
        '
        'TextBox17
        '
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox17.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(110, 90)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox17.MaxLength = 240
        Me.TextBox17.Multiline = True
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(450, 56)
        Me.TextBox17.TabIndex = 509
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(343, 153)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(59, 18)
        Me.Label59.TabIndex = 520
        Me.Label59.Text = "Zip Code"
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(424, 149)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(138, 23)
        Me.TextBox18.TabIndex = 511
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(8, 156)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(81, 18)
        Me.Label61.TabIndex = 519
        Me.Label61.Text = "City/District"
        '
        'ComboBox7
        '
        Me.ComboBox7.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Andhra Pradesh", "Andhra Pradesh (New)", "Andaman and Nicobar Islands", "Arunachal Pradesh", "Assam", "Bihar", "Chandigarh", "Chhattisgarh", "Dadar and Nagar Haveli", "Daman and Diu", "Delhi", "Goa", "Gujarat", "Haryana", "Himachal Pradesh", "Jammu and Kashmir", "Jharkhand", "Karnataka", "Kerala", "Lakshadweep", "Madhya Pradesh", "Maharashtra", "Manipur", "Meghalaya", "Mizoram", "Nagaland", "Odisha", "Pondicherry", "Punjab", "Rajasthan", "Sikkim", "Tamil Nadu", "Telangana", "Tripura", "Uttar Pradesh", "Uttarakhand", "West Bangal"})
        Me.ComboBox7.Location = New System.Drawing.Point(109, 58)
        Me.ComboBox7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(230, 26)
        Me.ComboBox7.TabIndex = 512
        Me.ComboBox7.TabStop = False
        Me.ComboBox7.Text = "Tamil Nadu"
        '
        'ComboBox8
        '
        Me.ComboBox8.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"28", "37", "35", "12", "18", "10", "04", "22", "26", "25", "07", "30", "24", "06", "02", "01", "20", "29", "32", "31", "23", "27", "14", "17", "15", "13", "21", "34", "03", "08", "11", "33", "36", "16", "09", "05", "19"})
        Me.ComboBox8.Location = New System.Drawing.Point(501, 31)
        Me.ComboBox8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(58, 26)
        Me.ComboBox8.TabIndex = 518
        Me.ComboBox8.TabStop = False
        Me.ComboBox8.Text = "33"
        '
        'Export_Details_GroupBox
        '
        Me.Export_Details_GroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Export_Details_GroupBox.Controls.Add(Me.RTB_Exchanve_Value)
        Me.Export_Details_GroupBox.Controls.Add(Me.Get_Exchange_Value)
        Me.Export_Details_GroupBox.Controls.Add(Me.CurrencySymbol_TB)
        Me.Export_Details_GroupBox.Controls.Add(Me.extraCurrency_CB)
        Me.Export_Details_GroupBox.Controls.Add(Me.ExchangeValue_TB)
        Me.Export_Details_GroupBox.Controls.Add(Me.Label74)
        Me.Export_Details_GroupBox.Controls.Add(Me.CurrencySymbol_CB)
        Me.Export_Details_GroupBox.Controls.Add(Me.Label37)
        Me.Export_Details_GroupBox.Controls.Add(Me.Label31)
        Me.Export_Details_GroupBox.Controls.Add(Me.Ed_refund_claim)
        Me.Export_Details_GroupBox.Controls.Add(Me.Label349)
        Me.Export_Details_GroupBox.Controls.Add(Me.Label353)
        Me.Export_Details_GroupBox.Controls.Add(Me.PortName_TB)
        Me.Export_Details_GroupBox.Controls.Add(Me.ED_port_code)
        Me.Export_Details_GroupBox.Controls.Add(Me.CountryName_CB)
        Me.Export_Details_GroupBox.Controls.Add(Me.ED_foreign_currency)
        Me.Export_Details_GroupBox.Controls.Add(Me.ED_country_code)
        Me.Export_Details_GroupBox.Controls.Add(Me.ED_ship_bill_date_DTP)
        Me.Export_Details_GroupBox.Controls.Add(Me.ED_ship_bill_date)
        Me.Export_Details_GroupBox.Controls.Add(Me.ED_ship_bill_number)
        Me.Export_Details_GroupBox.Controls.Add(Me.ED_export_duty)
        Me.Export_Details_GroupBox.Controls.Add(Me.Label352)
        Me.Export_Details_GroupBox.Controls.Add(Me.Label351)
        Me.Export_Details_GroupBox.Controls.Add(Me.Label350)
        Me.Export_Details_GroupBox.Controls.Add(Me.Label348)
        Me.Export_Details_GroupBox.Controls.Add(Me.Label347)
        Me.Export_Details_GroupBox.Controls.Add(Me.Label346)
        Me.Export_Details_GroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Export_Details_GroupBox.Location = New System.Drawing.Point(665, 2)
        Me.Export_Details_GroupBox.Name = "Export_Details_GroupBox"
        Me.Export_Details_GroupBox.Size = New System.Drawing.Size(781, 248)
        Me.Export_Details_GroupBox.TabIndex = 16
        Me.Export_Details_GroupBox.TabStop = False
        Me.Export_Details_GroupBox.Text = "EXPORT DETAILS"
        '
        'RTB_Exchanve_Value
        '
        Me.RTB_Exchanve_Value.Location = New System.Drawing.Point(1, 183)
        Me.RTB_Exchanve_Value.Name = "RTB_Exchanve_Value"
        Me.RTB_Exchanve_Value.Size = New System.Drawing.Size(35, 31)
        Me.RTB_Exchanve_Value.TabIndex = 532
        Me.RTB_Exchanve_Value.Text = "{""meta"":{""last_updated_at"":""2023-08-18T23:59:59Z""},""data"":{""INR"":{""code"":""INR"",""" &
    "value"":83.1276620346}}}"
        '
        'Get_Exchange_Value
        '
        Me.Get_Exchange_Value.Enabled = False
        Me.Get_Exchange_Value.Location = New System.Drawing.Point(569, 69)
        Me.Get_Exchange_Value.Name = "Get_Exchange_Value"
        Me.Get_Exchange_Value.Size = New System.Drawing.Size(151, 28)
        Me.Get_Exchange_Value.TabIndex = 42
        Me.Get_Exchange_Value.Text = "Get Exchange Value"
        Me.Get_Exchange_Value.UseVisualStyleBackColor = True
        '
        'CurrencySymbol_TB
        '
        Me.CurrencySymbol_TB.Location = New System.Drawing.Point(647, 158)
        Me.CurrencySymbol_TB.MaxLength = 12
        Me.CurrencySymbol_TB.Name = "CurrencySymbol_TB"
        Me.CurrencySymbol_TB.ReadOnly = True
        Me.CurrencySymbol_TB.Size = New System.Drawing.Size(36, 22)
        Me.CurrencySymbol_TB.TabIndex = 41
        Me.CurrencySymbol_TB.Text = "N"
        Me.CurrencySymbol_TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'extraCurrency_CB
        '
        Me.extraCurrency_CB.FormattingEnabled = True
        Me.extraCurrency_CB.Items.AddRange(New Object() {"Dollar Symbol - $", "Euro Symbol - €", "Pound Sterling Symbol – £", "Yen Symbol – ¥", "Franc Symbol – ₣", "Rupee Symbol – ₹", "Dinar Symbol – د.ك", "Dirham Symbol – د.إ", "Riyal Symbol – ﷼", "Mark Symbol – ₻", "Ruouble Symbol – ₽", "Lari Symbol - ₾", "Lira Symbol - ₺", "Manat Symbol – ₼", "Tenge Symbol – ₸", "Hryvnia Symbol – ₴", "Spesmilo Symbol – ₷", "Baht Symbol - ฿", "Won Symbol – 원", "Dong Symbol – ₫", "Tugrik Symbol – ₮", "Drachma Symbol – ₯", "Peso Symbol – ₱", "Austral Symbol – ₳", "Cedi Symbol – ₵", "Guarani Symbol – ₲", "Sheqel Symbol – ₪", "Penny Symbol – ₰"})
        Me.extraCurrency_CB.Location = New System.Drawing.Point(563, 185)
        Me.extraCurrency_CB.Name = "extraCurrency_CB"
        Me.extraCurrency_CB.Size = New System.Drawing.Size(118, 24)
        Me.extraCurrency_CB.TabIndex = 40
        Me.extraCurrency_CB.Text = "Dollar Symbol - $"
        Me.extraCurrency_CB.Visible = False
        '
        'ExchangeValue_TB
        '
        Me.ExchangeValue_TB.Location = New System.Drawing.Point(434, 187)
        Me.ExchangeValue_TB.MaxLength = 12
        Me.ExchangeValue_TB.Name = "ExchangeValue_TB"
        Me.ExchangeValue_TB.Size = New System.Drawing.Size(105, 22)
        Me.ExchangeValue_TB.TabIndex = 39
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(310, 190)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(105, 16)
        Me.Label74.TabIndex = 38
        Me.Label74.Text = "Exchange Value"
        '
        'CurrencySymbol_CB
        '
        Me.CurrencySymbol_CB.FormattingEnabled = True
        Me.CurrencySymbol_CB.Items.AddRange(New Object() {"Dollar Symbol - $", "Euro Symbol - €", "Pound Sterling Symbol – £", "Yen Symbol – ¥", "Rupee Symbol – ₹"})
        Me.CurrencySymbol_CB.Location = New System.Drawing.Point(433, 157)
        Me.CurrencySymbol_CB.Name = "CurrencySymbol_CB"
        Me.CurrencySymbol_CB.Size = New System.Drawing.Size(201, 24)
        Me.CurrencySymbol_CB.TabIndex = 37
        Me.CurrencySymbol_CB.Text = "Dollar Symbol - $"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(310, 162)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(109, 16)
        Me.Label37.TabIndex = 36
        Me.Label37.Text = "Currency Symbol"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(310, 133)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(96, 16)
        Me.Label31.TabIndex = 35
        Me.Label31.Text = "Country_Name"
        '
        'Ed_refund_claim
        '
        Me.Ed_refund_claim.Location = New System.Drawing.Point(115, 143)
        Me.Ed_refund_claim.MaxLength = 12
        Me.Ed_refund_claim.Name = "Ed_refund_claim"
        Me.Ed_refund_claim.ReadOnly = True
        Me.Ed_refund_claim.Size = New System.Drawing.Size(56, 22)
        Me.Ed_refund_claim.TabIndex = 34
        Me.Ed_refund_claim.Text = "N"
        Me.Ed_refund_claim.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label349
        '
        Me.Label349.AutoSize = True
        Me.Label349.Location = New System.Drawing.Point(5, 143)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(83, 16)
        Me.Label349.TabIndex = 33
        Me.Label349.Text = "refund_claim"
        '
        'Label353
        '
        Me.Label353.AutoSize = True
        Me.Label353.Location = New System.Drawing.Point(5, 85)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(71, 16)
        Me.Label353.TabIndex = 32
        Me.Label353.Text = "Port Name"
        '
        'PortName_TB
        '
        Me.PortName_TB.FormattingEnabled = True
    End Sub

End Class
