Partial Class Job_First_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabPage16.Controls.Add(Me.State_Code)
        Me.TabPage16.Location = New System.Drawing.Point(4, 27)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(1234, 346)
        Me.TabPage16.TabIndex = 0
        Me.TabPage16.Text = "Billed To"
        '
        'CountryTB
        '
        Me.CountryTB.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountryTB.FormattingEnabled = True
        Me.CountryTB.Location = New System.Drawing.Point(403, 69)
        Me.CountryTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CountryTB.Name = "CountryTB"
        Me.CountryTB.Size = New System.Drawing.Size(158, 28)
        Me.CountryTB.TabIndex = 506
        Me.CountryTB.TabStop = False
        Me.CountryTB.Text = "INDIA"
        '
        'TextBox5
        '
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(350, 230)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox5.MaxLength = 50
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(213, 25)
        Me.TextBox5.TabIndex = 503
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(289, 232)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 20)
        Me.Label16.TabIndex = 504
        Me.Label16.Text = "Mail ID"
        '
        'Ref_Help_ListBox
        '
        Me.Ref_Help_ListBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Ref_Help_ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ref_Help_ListBox.FormattingEnabled = True
        Me.Ref_Help_ListBox.ItemHeight = 16
        Me.Ref_Help_ListBox.Location = New System.Drawing.Point(810, 168)
        Me.Ref_Help_ListBox.Name = "Ref_Help_ListBox"
        Me.Ref_Help_ListBox.Size = New System.Drawing.Size(71, 52)
        Me.Ref_Help_ListBox.TabIndex = 502
        Me.Ref_Help_ListBox.Visible = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(10, 9)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(48, 20)
        Me.Label51.TabIndex = 121
        Me.Label51.Text = "Name"
        '
        'Bal_TextBox
        '
        Me.Bal_TextBox.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bal_TextBox.Location = New System.Drawing.Point(590, 36)
        Me.Bal_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Bal_TextBox.Name = "Bal_TextBox"
        Me.Bal_TextBox.ReadOnly = True
        Me.Bal_TextBox.Size = New System.Drawing.Size(115, 25)
        Me.Bal_TextBox.TabIndex = 496
        Me.Bal_TextBox.TabStop = False
        Me.Bal_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'De_MainGroupBox2
        '
        Me.De_MainGroupBox2.BackColor = System.Drawing.Color.White
        Me.De_MainGroupBox2.Controls.Add(Me.CellMa3)
        Me.De_MainGroupBox2.Controls.Add(Me.De_Main_DataGrid_ListBox)
        Me.De_MainGroupBox2.Controls.Add(Me.De_Main_DataGridView)
        Me.De_MainGroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_MainGroupBox2.Location = New System.Drawing.Point(710, 6)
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
        Me.De_Main_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DeF_DbName, Me.DeF_Priority, Me.DeF_Display, Me.DeF_Value, Me.Def_SValue, Me.Def_Type, Me.Def_DefaultValue, Me.Def_HelpCell})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Main_DataGridView.DefaultCellStyle = DataGridViewCellStyle5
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
        'De_Name_TB
        '
        Me.De_Name_TB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.De_Name_TB.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Name_TB.Location = New System.Drawing.Point(111, 5)
        Me.De_Name_TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Name_TB.Name = "De_Name_TB"
        Me.De_Name_TB.Size = New System.Drawing.Size(450, 25)
        Me.De_Name_TB.TabIndex = 0
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label147.Location = New System.Drawing.Point(561, 38)
        Me.Label147.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(28, 20)
        Me.Label147.TabIndex = 495
        Me.Label147.Text = "Bal"
        '
        'J_MobileNo
        '
        Me.J_MobileNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.J_MobileNo.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J_MobileNo.Location = New System.Drawing.Point(113, 230)
        Me.J_MobileNo.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.J_MobileNo.MaxLength = 10
        Me.J_MobileNo.Name = "J_MobileNo"
        Me.J_MobileNo.Size = New System.Drawing.Size(158, 25)
        Me.J_MobileNo.TabIndex = 1
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(12, 232)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(74, 20)
        Me.Label52.TabIndex = 118
        Me.Label52.Text = "Mobile No"
        '
        'Cust_Update_Button
        '
        Me.Cust_Update_Button.BackColor = System.Drawing.Color.Black
        Me.Cust_Update_Button.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cust_Update_Button.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Cust_Update_Button.Location = New System.Drawing.Point(9, 126)
        Me.Cust_Update_Button.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cust_Update_Button.Name = "Cust_Update_Button"
        Me.Cust_Update_Button.Size = New System.Drawing.Size(83, 32)
        Me.Cust_Update_Button.TabIndex = 311
        Me.Cust_Update_Button.TabStop = False
        Me.Cust_Update_Button.Text = "Update"
        Me.Cust_Update_Button.UseVisualStyleBackColor = False
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(565, 8)
        Me.Label127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(22, 20)
        Me.Label127.TabIndex = 308
        Me.Label127.Text = "ID"
        '
        'Cust_ID
        '
        Me.Cust_ID.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cust_ID.Location = New System.Drawing.Point(589, 6)
        Me.Cust_ID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cust_ID.Name = "Cust_ID"
        Me.Cust_ID.ReadOnly = True
        Me.Cust_ID.Size = New System.Drawing.Size(115, 25)
        Me.Cust_ID.TabIndex = 309
        Me.Cust_ID.TabStop = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(10, 100)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(60, 20)
        Me.Label60.TabIndex = 123
        Me.Label60.Text = "Address"
        '
        'CityTB
        '
        Me.CityTB.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityTB.FormattingEnabled = True
        Me.CityTB.Location = New System.Drawing.Point(110, 196)
        Me.CityTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CityTB.Name = "CityTB"
        Me.CityTB.Size = New System.Drawing.Size(230, 28)
        Me.CityTB.TabIndex = 3
        '
        'J_GSTNo
        '
        Me.J_GSTNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.J_GSTNo.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J_GSTNo.Location = New System.Drawing.Point(110, 37)
        Me.J_GSTNo.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.J_GSTNo.MaxLength = 15
        Me.J_GSTNo.Name = "J_GSTNo"
        Me.J_GSTNo.Size = New System.Drawing.Size(248, 25)
        Me.J_GSTNo.TabIndex = 8
        Me.J_GSTNo.TabStop = False
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(410, 40)
        Me.Label114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(82, 20)
        Me.Label114.TabIndex = 307
        Me.Label114.Text = "State Code"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(9, 39)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(58, 20)
        Me.Label26.TabIndex = 269
        Me.Label26.Text = "GST No"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(10, 76)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(44, 20)
        Me.Label113.TabIndex = 306
        Me.Label113.Text = "State"
        '
        'J_Address
        '
        Me.J_Address.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.J_Address.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J_Address.Location = New System.Drawing.Point(111, 102)
        Me.J_Address.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.J_Address.MaxLength = 240
        Me.J_Address.Multiline = True
        Me.J_Address.Name = "J_Address"
        Me.J_Address.Size = New System.Drawing.Size(450, 86)
        Me.J_Address.TabIndex = 2
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(344, 199)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(67, 20)
        Me.Label125.TabIndex = 305
        Me.Label125.Text = "Zip Code"
        '
        'ZipTB
        '
        Me.ZipTB.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipTB.Location = New System.Drawing.Point(425, 195)
        Me.ZipTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZipTB.Name = "ZipTB"
        Me.ZipTB.Size = New System.Drawing.Size(138, 25)
        Me.ZipTB.TabIndex = 4
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(10, 202)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(91, 20)
        Me.Label124.TabIndex = 304
        Me.Label124.Text = "City/District"
        '
        'StateTB
        '
        Me.StateTB.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateTB.FormattingEnabled = True
        Me.StateTB.Items.AddRange(New Object() {"Andhra Pradesh", "Andhra Pradesh (New)", "Andaman and Nicobar Islands", "Arunachal Pradesh", "Assam", "Bihar", "Chandigarh", "Chhattisgarh", "Dadar and Nagar Haveli", "Daman and Diu", "Delhi", "Goa", "Gujarat", "Haryana", "Himachal Pradesh", "Jammu and Kashmir", "Jharkhand", "Karnataka", "Kerala", "Lakshadweep", "Madhya Pradesh", "Maharashtra", "Manipur", "Meghalaya", "Mizoram", "Nagaland", "Odisha", "Pondicherry", "Punjab", "Rajasthan", "Sikkim", "Tamil Nadu", "Telangana", "Tripura", "Uttar Pradesh", "Uttarakhand", "West Bangal"})
        Me.StateTB.Location = New System.Drawing.Point(110, 69)
        Me.StateTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.StateTB.Name = "StateTB"
        Me.StateTB.Size = New System.Drawing.Size(285, 28)
        Me.StateTB.TabIndex = 7
        Me.StateTB.TabStop = False
        Me.StateTB.Text = "Tamil Nadu"
        '
        'State_Code
        '
        Me.State_Code.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.State_Code.FormattingEnabled = True
        Me.State_Code.Items.AddRange(New Object() {"28", "37", "35", "12", "18", "10", "04", "22", "26", "25", "07", "30", "24", "06", "02", "01", "20", "29", "32", "31", "23", "27", "14", "17", "15", "13", "21", "34", "03", "08", "11", "33", "36", "16", "09", "05", "19"})
        Me.State_Code.Location = New System.Drawing.Point(502, 36)
        Me.State_Code.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.State_Code.Name = "State_Code"
        Me.State_Code.Size = New System.Drawing.Size(58, 28)
        Me.State_Code.TabIndex = 302
        Me.State_Code.TabStop = False
        Me.State_Code.Text = "33"
        '
        'TabPage17
        '
        Me.TabPage17.BackColor = System.Drawing.Color.Beige
        Me.TabPage17.Controls.Add(Me.Panel1)
        Me.TabPage17.Location = New System.Drawing.Point(4, 27)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(1234, 346)
        Me.TabPage17.TabIndex = 1
        Me.TabPage17.Text = "Shipped To"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.TextBox6)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.TextBox7)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Controls.Add(Me.TextBox8)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.TextBox9)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.TextBox10)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.ComboBox3)
        Me.Panel1.Controls.Add(Me.ComboBox4)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Location = New System.Drawing.Point(6, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1150, 333)
        Me.Panel1.TabIndex = 313
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(396, 69)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(158, 28)
        Me.ComboBox1.TabIndex = 524
        Me.ComboBox1.TabStop = False
        Me.ComboBox1.Text = "INDIA"
        '
        'TextBox6
        '
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(343, 230)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox6.MaxLength = 50
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(213, 25)
        Me.TextBox6.TabIndex = 522
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(282, 232)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 20)
        Me.Label18.TabIndex = 523
        Me.Label18.Text = "Mail ID"
        '
        'TextBox7
        '
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox7.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(106, 230)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox7.MaxLength = 10
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(158, 25)
        Me.TextBox7.TabIndex = 507
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(5, 232)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(74, 20)
        Me.Label21.TabIndex = 513
        Me.Label21.Text = "Mobile No"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Black
        Me.Button2.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.Location = New System.Drawing.Point(2, 126)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(83, 32)
        Me.Button2.TabIndex = 521
        Me.Button2.TabStop = False
        Me.Button2.Text = "Update"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(3, 100)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(60, 20)
        Me.Label23.TabIndex = 514
        Me.Label23.Text = "Address"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(103, 196)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(230, 28)
        Me.ComboBox2.TabIndex = 509
        '
        'TextBox8
        '
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox8.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(103, 37)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox8.MaxLength = 15
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(248, 25)
        Me.TextBox8.TabIndex = 512
        Me.TextBox8.TabStop = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(403, 40)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(82, 20)
        Me.Label33.TabIndex = 520
        Me.Label33.Text = "State Code"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(2, 39)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(58, 20)
        Me.Label34.TabIndex = 515
        Me.Label34.Text = "GST No"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(3, 76)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(44, 20)
        Me.Label36.TabIndex = 519
        Me.Label36.Text = "State"
        '
        'TextBox9
        '
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox9.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(104, 102)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox9.MaxLength = 240
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(450, 86)
        Me.TextBox9.TabIndex = 508
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(337, 199)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(67, 20)
        Me.Label38.TabIndex = 518
        Me.Label38.Text = "Zip Code"
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(418, 195)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(138, 25)
        Me.TextBox10.TabIndex = 510
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(3, 202)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(91, 20)
        Me.Label39.TabIndex = 517
        Me.Label39.Text = "City/District"
        '
        'ComboBox3
        '
        Me.ComboBox3.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Andhra Pradesh", "Andhra Pradesh (New)", "Andaman and Nicobar Islands", "Arunachal Pradesh", "Assam", "Bihar", "Chandigarh", "Chhattisgarh", "Dadar and Nagar Haveli", "Daman and Diu", "Delhi", "Goa", "Gujarat", "Haryana", "Himachal Pradesh", "Jammu and Kashmir", "Jharkhand", "Karnataka", "Kerala", "Lakshadweep", "Madhya Pradesh", "Maharashtra", "Manipur", "Meghalaya", "Mizoram", "Nagaland", "Odisha", "Pondicherry", "Punjab", "Rajasthan", "Sikkim", "Tamil Nadu", "Telangana", "Tripura", "Uttar Pradesh", "Uttarakhand", "West Bangal"})
        Me.ComboBox3.Location = New System.Drawing.Point(103, 69)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(285, 28)
        Me.ComboBox3.TabIndex = 511
        Me.ComboBox3.TabStop = False
        Me.ComboBox3.Text = "Tamil Nadu"
        '
        'ComboBox4
        '
        Me.ComboBox4.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"28", "37", "35", "12", "18", "10", "04", "22", "26", "25", "07", "30", "24", "06", "02", "01", "20", "29", "32", "31", "23", "27", "14", "17", "15", "13", "21", "34", "03", "08", "11", "33", "36", "16", "09", "05", "19"})
        Me.ComboBox4.Location = New System.Drawing.Point(495, 36)
        Me.ComboBox4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(58, 28)
        Me.ComboBox4.TabIndex = 516
        Me.ComboBox4.TabStop = False
        Me.ComboBox4.Text = "33"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(675, 101)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(20, 24)
        Me.DateTimePicker1.TabIndex = 315
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(546, 85)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(63, 23)
        Me.Button1.TabIndex = 314
        Me.Button1.Tag = "New"
        Me.Button1.Text = "Clear"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(555, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 15)
        Me.Label2.TabIndex = 267
        Me.Label2.Text = "State Code"
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(548, 55)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(98, 21)
        Me.TextBox1.TabIndex = 268
        Me.TextBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(522, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 15)
        Me.Label3.TabIndex = 261
        Me.Label3.Text = "ID"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(665, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 18)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Address"
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(733, 15)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(414, 61)
        Me.TextBox2.TabIndex = 15
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Location = New System.Drawing.Point(102, 8)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(414, 24)
        Me.TextBox3.TabIndex = 12
        '
        'TextBox4
        '
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(548, 8)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(98, 21)
        Me.TextBox4.TabIndex = 262
        Me.TextBox4.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(2, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 18)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "Shipper"
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.Panel2)
        Me.TabPage18.Location = New System.Drawing.Point(4, 27)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(1234, 346)
        Me.TabPage18.TabIndex = 2
        Me.TabPage18.Text = "Despatch"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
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
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1228, 340)
        Me.Panel2.TabIndex = 531
        '
        'ComboBox5
        '
        Me.ComboBox5.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(408, 72)
        Me.ComboBox5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(158, 28)
        Me.ComboBox5.TabIndex = 530
        Me.ComboBox5.TabStop = False
        Me.ComboBox5.Text = "INDIA"
        '
        'TextBox11
        '
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox11.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(355, 233)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox11.MaxLength = 50
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(213, 25)
        Me.TextBox11.TabIndex = 528
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(294, 235)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(53, 20)
        Me.Label40.TabIndex = 529
        Me.Label40.Text = "Mail ID"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(2, 12)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(113, 20)
        Me.Label42.TabIndex = 515
        Me.Label42.Text = "Despatch Name"
        '
        'TextBox13
        '
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox13.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(116, 8)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(450, 25)
        Me.TextBox13.TabIndex = 507
        '
        'TextBox14
        '
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox14.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(118, 233)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox14.MaxLength = 10
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(158, 25)
        Me.TextBox14.TabIndex = 508
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(4, 235)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(74, 20)
        Me.Label44.TabIndex = 514
        Me.Label44.Text = "Mobile No"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Black
        Me.Button3.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button3.Location = New System.Drawing.Point(1, 129)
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
        Me.Label48.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(570, 11)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(22, 20)
        Me.Label48.TabIndex = 523
        Me.Label48.Text = "ID"
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(594, 9)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(115, 25)
        Me.TextBox15.TabIndex = 524
        Me.TextBox15.TabStop = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(2, 103)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(60, 20)
        Me.Label54.TabIndex = 516
        Me.Label54.Text = "Address"
        '
        'ComboBox6
        '
        Me.ComboBox6.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(115, 199)
        Me.ComboBox6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(230, 28)
        Me.ComboBox6.TabIndex = 510
        '
        'TextBox16
        '
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox16.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(115, 40)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox16.MaxLength = 15
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(248, 25)
        Me.TextBox16.TabIndex = 513
        Me.TextBox16.TabStop = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(415, 43)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(82, 20)
        Me.Label55.TabIndex = 522
        Me.Label55.Text = "State Code"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(1, 42)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(58, 20)
        Me.Label57.TabIndex = 517
        Me.Label57.Text = "GST No"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(2, 79)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(104, 20)
        Me.Label58.TabIndex = 521
        Me.Label58.Text = "State/Country"
        '
        'TextBox17
        '
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox17.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(116, 105)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox17.MaxLength = 240
        Me.TextBox17.Multiline = True
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(450, 86)
        Me.TextBox17.TabIndex = 509
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(349, 202)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(67, 20)
        Me.Label59.TabIndex = 520
        Me.Label59.Text = "Zip Code"
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(430, 198)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(138, 25)
        Me.TextBox18.TabIndex = 511
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(2, 205)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(91, 20)
        Me.Label61.TabIndex = 519
        Me.Label61.Text = "City/District"
        '
        'ComboBox7
        '
        Me.ComboBox7.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Andhra Pradesh", "Andhra Pradesh (New)", "Andaman and Nicobar Islands", "Arunachal Pradesh", "Assam", "Bihar", "Chandigarh", "Chhattisgarh", "Dadar and Nagar Haveli", "Daman and Diu", "Delhi", "Goa", "Gujarat", "Haryana", "Himachal Pradesh", "Jammu and Kashmir", "Jharkhand", "Karnataka", "Kerala", "Lakshadweep", "Madhya Pradesh", "Maharashtra", "Manipur", "Meghalaya", "Mizoram", "Nagaland", "Odisha", "Pondicherry", "Punjab", "Rajasthan", "Sikkim", "Tamil Nadu", "Telangana", "Tripura", "Uttar Pradesh", "Uttarakhand", "West Bangal"})
        Me.ComboBox7.Location = New System.Drawing.Point(115, 72)
        Me.ComboBox7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(285, 28)
        Me.ComboBox7.TabIndex = 512
        Me.ComboBox7.TabStop = False
        Me.ComboBox7.Text = "Tamil Nadu"
        '
        'ComboBox8
        '
        Me.ComboBox8.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"28", "37", "35", "12", "18", "10", "04", "22", "26", "25", "07", "30", "24", "06", "02", "01", "20", "29", "32", "31", "23", "27", "14", "17", "15", "13", "21", "34", "03", "08", "11", "33", "36", "16", "09", "05", "19"})
        Me.ComboBox8.Location = New System.Drawing.Point(507, 39)
        Me.ComboBox8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(58, 28)
        Me.ComboBox8.TabIndex = 518
        Me.ComboBox8.TabStop = False
        Me.ComboBox8.Text = "33"
        '
        'DM_Panel1
        '
        Me.DM_Panel1.BackColor = System.Drawing.Color.Khaki
        Me.DM_Panel1.Controls.Add(Me.J_DtOfSale_TB)
        Me.DM_Panel1.Controls.Add(Me.J_KeyNo)
        Me.DM_Panel1.Controls.Add(Me.J_KMS)
        Me.DM_Panel1.Controls.Add(Me.J_DtOfSale)
        Me.DM_Panel1.Controls.Add(Me.Label14)
        Me.DM_Panel1.Controls.Add(Me.J_TypeOfJob)
        Me.DM_Panel1.Controls.Add(Me.Label47)
        Me.DM_Panel1.Controls.Add(Me.Label13)
        Me.DM_Panel1.Controls.Add(Me.J_Remark)
        Me.DM_Panel1.Controls.Add(Me.J_EngNo)
        Me.DM_Panel1.Controls.Add(Me.Label8)
        Me.DM_Panel1.Controls.Add(Me.J_RemDay)
        Me.DM_Panel1.Controls.Add(Me.Label4)
        Me.DM_Panel1.Controls.Add(Me.Label28)
        Me.DM_Panel1.Controls.Add(Me.Label12)
        Me.DM_Panel1.Controls.Add(Me.Label9)
        Me.DM_Panel1.Controls.Add(Me.Label10)
        Me.DM_Panel1.Controls.Add(Me.J_Model)
        Me.DM_Panel1.Controls.Add(Me.J_Color)
        Me.DM_Panel1.Location = New System.Drawing.Point(1465, 380)
        Me.DM_Panel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.DM_Panel1.Name = "DM_Panel1"
        Me.DM_Panel1.Size = New System.Drawing.Size(592, 230)
        Me.DM_Panel1.TabIndex = 11
        '
        'J_DtOfSale_TB
        '
        Me.J_DtOfSale_TB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.J_DtOfSale_TB.Location = New System.Drawing.Point(147, 30)
        Me.J_DtOfSale_TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.J_DtOfSale_TB.Name = "J_DtOfSale_TB"
        Me.J_DtOfSale_TB.Size = New System.Drawing.Size(205, 24)
        Me.J_DtOfSale_TB.TabIndex = 278
        '
        'J_KeyNo
        '
        Me.J_KeyNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.J_KeyNo.Location = New System.Drawing.Point(588, 26)
        Me.J_KeyNo.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.J_KeyNo.Name = "J_KeyNo"
        Me.J_KeyNo.Size = New System.Drawing.Size(85, 24)
        Me.J_KeyNo.TabIndex = 9
        '
        'J_KMS
        '
        Me.J_KMS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.J_KMS.Location = New System.Drawing.Point(592, 90)
        Me.J_KMS.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.J_KMS.Name = "J_KMS"
        Me.J_KMS.Size = New System.Drawing.Size(305, 24)
        Me.J_KMS.TabIndex = 11
        '
        'J_DtOfSale
        '
        Me.J_DtOfSale.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.J_DtOfSale.Location = New System.Drawing.Point(299, 22)
        Me.J_DtOfSale.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.J_DtOfSale.Name = "J_DtOfSale"
        Me.J_DtOfSale.Size = New System.Drawing.Size(109, 24)
        Me.J_DtOfSale.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(471, 97)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 18)
        Me.Label14.TabIndex = 134
        Me.Label14.Text = "KMS"
        '
        'J_TypeOfJob
        '
        Me.J_TypeOfJob.FormattingEnabled = True
        Me.J_TypeOfJob.Items.AddRange(New Object() {"FS", "CP", "PWS", "ACC", "KMS"})
        Me.J_TypeOfJob.Location = New System.Drawing.Point(141, 101)
        Me.J_TypeOfJob.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.J_TypeOfJob.Name = "J_TypeOfJob"
        Me.J_TypeOfJob.Size = New System.Drawing.Size(283, 26)
        Me.J_TypeOfJob.TabIndex = 4
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(9, 185)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(69, 18)
        Me.Label47.TabIndex = 277
        Me.Label47.Text = "Remarks"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(1, 101)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(86, 18)
        Me.Label13.TabIndex = 132
        Me.Label13.Text = "Type of Job"
    End Sub

End Class
