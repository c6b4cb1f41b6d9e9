Partial Class Job_First_Form
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.J_Remark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.J_Remark.Location = New System.Drawing.Point(133, 170)
        Me.J_Remark.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.J_Remark.Name = "J_Remark"
        Me.J_Remark.Size = New System.Drawing.Size(291, 24)
        Me.J_Remark.TabIndex = 5
        Me.J_EngNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.J_EngNo.Location = New System.Drawing.Point(520, 170)
        Me.J_EngNo.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.J_EngNo.Name = "J_EngNo"
        Me.J_EngNo.Size = New System.Drawing.Size(291, 24)
        Me.J_EngNo.TabIndex = 9
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(471, 39)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 18)
        Me.Label8.TabIndex = 131
        Me.Label8.Text = "Key No."
        Me.J_RemDay.FormattingEnabled = True
        Me.J_RemDay.Items.AddRange(New Object() {"30", "60", "90"})
        Me.J_RemDay.Location = New System.Drawing.Point(811, 18)
        Me.J_RemDay.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.J_RemDay.Name = "J_RemDay"
        Me.J_RemDay.Size = New System.Drawing.Size(89, 26)
        Me.J_RemDay.TabIndex = 10
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(1, 32)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 18)
        Me.Label4.TabIndex = 127
        Me.Label4.Text = "Date of Delivery"
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(675, 32)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(86, 18)
        Me.Label28.TabIndex = 275
        Me.Label28.Text = "Remin days"
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(968, 54)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 18)
        Me.Label12.TabIndex = 128
        Me.Label12.Text = "Make"
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(968, 126)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 18)
        Me.Label9.TabIndex = 130
        Me.Label9.Text = "Color"
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(968, 90)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 18)
        Me.Label10.TabIndex = 129
        Me.Label10.Text = "Model"
        Me.J_Model.FormattingEnabled = True
        Me.J_Model.Location = New System.Drawing.Point(815, 170)
        Me.J_Model.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.J_Model.Name = "J_Model"
        Me.J_Model.Size = New System.Drawing.Size(311, 26)
        Me.J_Model.TabIndex = 6
        Me.J_Color.FormattingEnabled = True
        Me.J_Color.Location = New System.Drawing.Point(560, 144)
        Me.J_Color.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.J_Color.Name = "J_Color"
        Me.J_Color.Size = New System.Drawing.Size(311, 26)
        Me.J_Color.TabIndex = 7
        Me.TabPage_CV_Add1.BackColor = System.Drawing.Color.Turquoise
        Me.TabPage_CV_Add1.Controls.Add(Me.ShowFull_DataMain_btn)
        Me.TabPage_CV_Add1.Controls.Add(Me.De_TotalGrossDiscount_DAmt)
        Me.TabPage_CV_Add1.Controls.Add(Me.De_TotalGrossDiscount)
        Me.TabPage_CV_Add1.Controls.Add(Me.Panel3)
        Me.TabPage_CV_Add1.Location = New System.Drawing.Point(25, 4)
        Me.TabPage_CV_Add1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage_CV_Add1.Name = "TabPage_CV_Add1"
        Me.TabPage_CV_Add1.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabPage_CV_Add1.Size = New System.Drawing.Size(1469, 296)
        Me.TabPage_CV_Add1.TabIndex = 1
        Me.TabPage_CV_Add1.Text = "Other"
        Me.ShowFull_DataMain_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowFull_DataMain_btn.Location = New System.Drawing.Point(641, 37)
        Me.ShowFull_DataMain_btn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ShowFull_DataMain_btn.Name = "ShowFull_DataMain_btn"
        Me.ShowFull_DataMain_btn.Size = New System.Drawing.Size(171, 28)
        Me.ShowFull_DataMain_btn.TabIndex = 500
        Me.ShowFull_DataMain_btn.Tag = "New"
        Me.ShowFull_DataMain_btn.Text = "ShowFull_DataMain"
        Me.ShowFull_DataMain_btn.UseVisualStyleBackColor = True
        Me.De_TotalGrossDiscount_DAmt.Location = New System.Drawing.Point(272, 234)
        Me.De_TotalGrossDiscount_DAmt.Margin = New System.Windows.Forms.Padding(4)
        Me.De_TotalGrossDiscount_DAmt.Name = "De_TotalGrossDiscount_DAmt"
        Me.De_TotalGrossDiscount_DAmt.Size = New System.Drawing.Size(128, 22)
        Me.De_TotalGrossDiscount_DAmt.TabIndex = 499
        Me.De_TotalGrossDiscount.Location = New System.Drawing.Point(268, 177)
        Me.De_TotalGrossDiscount.Margin = New System.Windows.Forms.Padding(4)
        Me.De_TotalGrossDiscount.Name = "De_TotalGrossDiscount"
        Me.De_TotalGrossDiscount.Size = New System.Drawing.Size(132, 22)
        Me.De_TotalGrossDiscount.TabIndex = 498
        Me.Panel3.Controls.Add(Me.Temp_DateTimePicker_Tabpage3)
        Me.Panel3.Controls.Add(Me.Clear_ShipAddress_Button)
        Me.Panel3.Controls.Add(Me.Label37)
        Me.Panel3.Controls.Add(Me.Ship_State_Code)
        Me.Panel3.Controls.Add(Me.Label30)
        Me.Panel3.Controls.Add(Me.Label31)
        Me.Panel3.Controls.Add(Me.De_Ship_Address)
        Me.Panel3.Controls.Add(Me.De_Ship_Name_TB)
        Me.Panel3.Controls.Add(Me.Ship_Cust_ID)
        Me.Panel3.Controls.Add(Me.De_Ship_Name_LB)
        Me.Panel3.Location = New System.Drawing.Point(867, 223)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(647, 159)
        Me.Panel3.TabIndex = 497
        Me.Temp_DateTimePicker_Tabpage3.Location = New System.Drawing.Point(7, 112)
        Me.Temp_DateTimePicker_Tabpage3.Margin = New System.Windows.Forms.Padding(4)
        Me.Temp_DateTimePicker_Tabpage3.Name = "Temp_DateTimePicker_Tabpage3"
        Me.Temp_DateTimePicker_Tabpage3.Size = New System.Drawing.Size(25, 22)
        Me.Temp_DateTimePicker_Tabpage3.TabIndex = 315
        Me.Clear_ShipAddress_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clear_ShipAddress_Button.Location = New System.Drawing.Point(504, 116)
        Me.Clear_ShipAddress_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Clear_ShipAddress_Button.Name = "Clear_ShipAddress_Button"
        Me.Clear_ShipAddress_Button.Size = New System.Drawing.Size(84, 28)
        Me.Clear_ShipAddress_Button.TabIndex = 314
        Me.Clear_ShipAddress_Button.Tag = "New"
        Me.Clear_ShipAddress_Button.Text = "Clear"
        Me.Clear_ShipAddress_Button.UseVisualStyleBackColor = True
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(513, 44)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(67, 15)
        Me.Label37.TabIndex = 267
        Me.Label37.Text = "State Code"
        Me.Ship_State_Code.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ship_State_Code.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ship_State_Code.Location = New System.Drawing.Point(512, 70)
        Me.Ship_State_Code.Margin = New System.Windows.Forms.Padding(4)
        Me.Ship_State_Code.Name = "Ship_State_Code"
        Me.Ship_State_Code.ReadOnly = True
        Me.Ship_State_Code.Size = New System.Drawing.Size(130, 21)
        Me.Ship_State_Code.TabIndex = 268
        Me.Ship_State_Code.TabStop = False
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(479, 10)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(19, 15)
        Me.Label30.TabIndex = 261
        Me.Label30.Text = "ID"
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(3, 37)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(58, 16)
        Me.Label31.TabIndex = 16
        Me.Label31.Text = "Address"
        Me.De_Ship_Address.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.De_Ship_Address.Location = New System.Drawing.Point(97, 38)
        Me.De_Ship_Address.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Ship_Address.Multiline = True
        Me.De_Ship_Address.Name = "De_Ship_Address"
        Me.De_Ship_Address.Size = New System.Drawing.Size(373, 109)
        Me.De_Ship_Address.TabIndex = 15
        Me.De_Ship_Name_TB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.De_Ship_Name_TB.Location = New System.Drawing.Point(97, 6)
        Me.De_Ship_Name_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Ship_Name_TB.Name = "De_Ship_Name_TB"
        Me.De_Ship_Name_TB.Size = New System.Drawing.Size(373, 22)
        Me.De_Ship_Name_TB.TabIndex = 12
        Me.Ship_Cust_ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ship_Cust_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ship_Cust_ID.Location = New System.Drawing.Point(504, 9)
        Me.Ship_Cust_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.Ship_Cust_ID.Name = "Ship_Cust_ID"
        Me.Ship_Cust_ID.ReadOnly = True
        Me.Ship_Cust_ID.Size = New System.Drawing.Size(130, 21)
        Me.Ship_Cust_ID.TabIndex = 262
        Me.Ship_Cust_ID.TabStop = False
        Me.De_Ship_Name_LB.AutoSize = True
        Me.De_Ship_Name_LB.Location = New System.Drawing.Point(4, 10)
        Me.De_Ship_Name_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.De_Ship_Name_LB.Name = "De_Ship_Name_LB"
        Me.De_Ship_Name_LB.Size = New System.Drawing.Size(71, 16)
        Me.De_Ship_Name_LB.TabIndex = 11
        Me.De_Ship_Name_LB.Text = "Customer_"
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Size = New System.Drawing.Size(1614, 969)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Size = New System.Drawing.Size(1614, 969)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Size = New System.Drawing.Size(1614, 969)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage5.Size = New System.Drawing.Size(1614, 969)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Size = New System.Drawing.Size(1614, 969)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage7.Size = New System.Drawing.Size(1614, 969)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage8.Size = New System.Drawing.Size(1614, 969)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        Me.TabPage9.Location = New System.Drawing.Point(4, 25)
        Me.TabPage9.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage9.Size = New System.Drawing.Size(1614, 969)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        Me.TabPage10.Location = New System.Drawing.Point(4, 25)
        Me.TabPage10.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage10.Size = New System.Drawing.Size(1614, 969)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "TabPage10"
        Me.TabPage10.UseVisualStyleBackColor = True
        Me.TabPage11.Location = New System.Drawing.Point(4, 25)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(1614, 969)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "TabPage11"
        Me.TabPage11.UseVisualStyleBackColor = True
        Me.TabPage12.Location = New System.Drawing.Point(4, 25)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(1614, 969)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "TabPage12"
        Me.TabPage12.UseVisualStyleBackColor = True
        Me.TabPage13.Location = New System.Drawing.Point(4, 25)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(1614, 969)
        Me.TabPage13.TabIndex = 12
        Me.TabPage13.Text = "TabPage13"
        Me.TabPage13.UseVisualStyleBackColor = True
        Me.TabPage14.Location = New System.Drawing.Point(4, 25)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(1614, 969)
        Me.TabPage14.TabIndex = 13
        Me.TabPage14.Text = "TabPage14"
        Me.TabPage14.UseVisualStyleBackColor = True
        Me.TabPage15.Location = New System.Drawing.Point(4, 25)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(1614, 969)
        Me.TabPage15.TabIndex = 14
        Me.TabPage15.Text = "TabPage15"
        Me.TabPage15.UseVisualStyleBackColor = True
        Me.CustListGroupBox2.BackColor = System.Drawing.Color.White
        Me.CustListGroupBox2.Controls.Add(Me.CustomerList_Close_Button)
        Me.CustListGroupBox2.Controls.Add(Me.Cust_DataGridView_Main)
        Me.CustListGroupBox2.Controls.Add(Me.Cust_DataGridView)
        Me.CustListGroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustListGroupBox2.Location = New System.Drawing.Point(245, 584)
        Me.CustListGroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.CustListGroupBox2.Name = "CustListGroupBox2"
        Me.CustListGroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.CustListGroupBox2.Size = New System.Drawing.Size(623, 294)
        Me.CustListGroupBox2.TabIndex = 499
        Me.CustListGroupBox2.TabStop = False
        Me.CustListGroupBox2.Text = "       >>>Customer List"
        Me.CustListGroupBox2.Visible = False
        Me.CustomerList_Close_Button.BackColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.CustomerList_Close_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CustomerList_Close_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerList_Close_Button.ForeColor = System.Drawing.Color.White
        Me.CustomerList_Close_Button.Location = New System.Drawing.Point(1, 1)
        Me.CustomerList_Close_Button.Name = "CustomerList_Close_Button"
        Me.CustomerList_Close_Button.Size = New System.Drawing.Size(25, 25)
        Me.CustomerList_Close_Button.TabIndex = 328
        Me.CustomerList_Close_Button.Text = "X"
        Me.CustomerList_Close_Button.UseVisualStyleBackColor = False
        Me.Cust_DataGridView_Main.AllowUserToDeleteRows = False
        Me.Cust_DataGridView_Main.BackgroundColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.Cust_DataGridView_Main.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Cust_DataGridView_Main.DefaultCellStyle = DataGridViewCellStyle1
        Me.Cust_DataGridView_Main.Location = New System.Drawing.Point(101, 161)
        Me.Cust_DataGridView_Main.Margin = New System.Windows.Forms.Padding(4)
        Me.Cust_DataGridView_Main.Name = "Cust_DataGridView_Main"
        Me.Cust_DataGridView_Main.ReadOnly = True
        Me.Cust_DataGridView_Main.RowHeadersVisible = False
        Me.Cust_DataGridView_Main.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Cust_DataGridView_Main.Size = New System.Drawing.Size(656, 262)
        Me.Cust_DataGridView_Main.TabIndex = 221
        Me.Cust_DataGridView.AllowUserToDeleteRows = False
        Me.Cust_DataGridView.BackgroundColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.Cust_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Cust_DataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.Cust_DataGridView.Location = New System.Drawing.Point(0, 28)
        Me.Cust_DataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.Cust_DataGridView.Name = "Cust_DataGridView"
        Me.Cust_DataGridView.ReadOnly = True
        Me.Cust_DataGridView.RowHeadersVisible = False
        Me.Cust_DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Cust_DataGridView.Size = New System.Drawing.Size(373, 148)
        Me.Cust_DataGridView.TabIndex = 220
        Me.ProductGroupBox2.BackColor = System.Drawing.Color.White
        Me.ProductGroupBox2.Controls.Add(Me.Product_Close_Button)
        Me.ProductGroupBox2.Controls.Add(Me.De_ProductDataGridView)
        Me.ProductGroupBox2.Controls.Add(Me.De_Search_Text)
        Me.ProductGroupBox2.Controls.Add(Me.De_PlusRow_LB)
        Me.ProductGroupBox2.Controls.Add(Me.De_MinusRow_LB)
        Me.ProductGroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductGroupBox2.Location = New System.Drawing.Point(7, 530)
        Me.ProductGroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.ProductGroupBox2.Name = "ProductGroupBox2"
        Me.ProductGroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.ProductGroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProductGroupBox2.Size = New System.Drawing.Size(209, 123)
        Me.ProductGroupBox2.TabIndex = 498
        Me.ProductGroupBox2.TabStop = False
        Me.ProductGroupBox2.Text = "          >>> Product List"
        Me.ProductGroupBox2.Visible = False
        Me.Product_Close_Button.BackColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Product_Close_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Product_Close_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Product_Close_Button.ForeColor = System.Drawing.Color.White
        Me.Product_Close_Button.Location = New System.Drawing.Point(5, -2)
        Me.Product_Close_Button.Name = "Product_Close_Button"
        Me.Product_Close_Button.Size = New System.Drawing.Size(25, 25)
        Me.Product_Close_Button.TabIndex = 327
        Me.Product_Close_Button.Text = "X"
        Me.Product_Close_Button.UseVisualStyleBackColor = False
        Me.De_ProductDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(255, 224, 192)
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_ProductDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.De_ProductDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_ProductDataGridView.Location = New System.Drawing.Point(5, 23)
        Me.De_ProductDataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.De_ProductDataGridView.Name = "De_ProductDataGridView"
        Me.De_ProductDataGridView.ReadOnly = True
        Me.De_ProductDataGridView.RowHeadersVisible = False
        Me.De_ProductDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.De_ProductDataGridView.Size = New System.Drawing.Size(104, 80)
        Me.De_ProductDataGridView.TabIndex = 220
        Me.De_Search_Text.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Search_Text.Location = New System.Drawing.Point(176, 85)
        Me.De_Search_Text.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Search_Text.Name = "De_Search_Text"
        Me.De_Search_Text.Size = New System.Drawing.Size(136, 18)
        Me.De_Search_Text.TabIndex = 325
        Me.De_PlusRow_LB.BackColor = System.Drawing.Color.Cyan
        Me.De_PlusRow_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_PlusRow_LB.Location = New System.Drawing.Point(659, 39)
        Me.De_PlusRow_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.De_PlusRow_LB.Name = "De_PlusRow_LB"
        Me.De_PlusRow_LB.Size = New System.Drawing.Size(33, 25)
        Me.De_PlusRow_LB.TabIndex = 324
        Me.De_PlusRow_LB.Text = "+"
        Me.De_PlusRow_LB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.De_MinusRow_LB.BackColor = System.Drawing.Color.Cyan
        Me.De_MinusRow_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_MinusRow_LB.Location = New System.Drawing.Point(616, 39)
        Me.De_MinusRow_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.De_MinusRow_LB.Name = "De_MinusRow_LB"
        Me.De_MinusRow_LB.Size = New System.Drawing.Size(33, 25)
        Me.De_MinusRow_LB.TabIndex = 323
        Me.De_MinusRow_LB.Text = "-"
        Me.De_MinusRow_LB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Setting_TabControl.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.Setting_TabControl.Controls.Add(Me.ProductPage)
        Me.Setting_TabControl.Controls.Add(Me.MasterItemPage)
        Me.Setting_TabControl.Controls.Add(Me.OtherMainPage)
        Me.Setting_TabControl.Controls.Add(Me.TaxTabPage)
        Me.Setting_TabControl.Controls.Add(Me.JOBMaster_Tab)
        Me.Setting_TabControl.Controls.Add(Me.JobPrint_Tab)
        Me.Setting_TabControl.Location = New System.Drawing.Point(124, 189)
        Me.Setting_TabControl.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Setting_TabControl.Multiline = True
        Me.Setting_TabControl.Name = "Setting_TabControl"
        Me.Setting_TabControl.SelectedIndex = 0
        Me.Setting_TabControl.Size = New System.Drawing.Size(1511, 755)
        Me.Setting_TabControl.TabIndex = 496
        Me.Setting_TabControl.Visible = False
        Me.ProductPage.Controls.Add(Me.DeItem_Set_Panel3)
        Me.ProductPage.Location = New System.Drawing.Point(25, 4)
        Me.ProductPage.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ProductPage.Name = "ProductPage"
        Me.ProductPage.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ProductPage.Size = New System.Drawing.Size(1482, 747)
        Me.ProductPage.TabIndex = 0
        Me.ProductPage.Text = "Product Setting"
        Me.ProductPage.UseVisualStyleBackColor = True
        Me.DeItem_Set_Panel3.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.DeItem_Set_Panel3.Controls.Add(Me.HelpWindow)
        Me.DeItem_Set_Panel3.Controls.Add(Me.PriorityCheckBox)
        Me.DeItem_Set_Panel3.Controls.Add(Me.De_CutofItemName_CB)
        Me.DeItem_Set_Panel3.Controls.Add(Me.Label49)
        Me.DeItem_Set_Panel3.Controls.Add(Me.CloseButton_De_It_Setting)
        Me.DeItem_Set_Panel3.Controls.Add(Me.Save_Button_De_It_Setting)
        Me.DeItem_Set_Panel3.Controls.Add(Me.De_Item_Setting_DataGridView)
        Me.DeItem_Set_Panel3.Controls.Add(Me.De_Item_Setting_ListBox)
        Me.DeItem_Set_Panel3.Controls.Add(Me.De_Item_Setting_Show_BackDataGridView)
        Me.DeItem_Set_Panel3.Controls.Add(Me.De_Item_Setting_BackDataGridView)
        Me.DeItem_Set_Panel3.Location = New System.Drawing.Point(9, 15)
        Me.DeItem_Set_Panel3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.DeItem_Set_Panel3.Name = "DeItem_Set_Panel3"
        Me.DeItem_Set_Panel3.Size = New System.Drawing.Size(1419, 816)
        Me.DeItem_Set_Panel3.TabIndex = 266
        Me.HelpWindow.BackColor = System.Drawing.Color.Lime
        Me.HelpWindow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpWindow.Location = New System.Drawing.Point(1127, 1)
        Me.HelpWindow.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.HelpWindow.Name = "HelpWindow"
        Me.HelpWindow.Size = New System.Drawing.Size(163, 49)
        Me.HelpWindow.TabIndex = 308
        Me.HelpWindow.Tag = "New"
        Me.HelpWindow.Text = "Help / Short Cut keyWindow"
        Me.HelpWindow.UseVisualStyleBackColor = False
        Me.PriorityCheckBox.AutoSize = True
        Me.PriorityCheckBox.Location = New System.Drawing.Point(1164, 170)
        Me.PriorityCheckBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PriorityCheckBox.Name = "PriorityCheckBox"
        Me.PriorityCheckBox.Size = New System.Drawing.Size(128, 20)
        Me.PriorityCheckBox.TabIndex = 307
        Me.PriorityCheckBox.Text = "PriorityCheckBox"
        Me.PriorityCheckBox.UseVisualStyleBackColor = True
        Me.De_CutofItemName_CB.FormattingEnabled = True
        Me.De_CutofItemName_CB.Location = New System.Drawing.Point(1164, 273)
        Me.De_CutofItemName_CB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_CutofItemName_CB.Name = "De_CutofItemName_CB"
        Me.De_CutofItemName_CB.Size = New System.Drawing.Size(185, 24)
        Me.De_CutofItemName_CB.TabIndex = 306
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(243, 14)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(93, 15)
        Me.Label49.TabIndex = 305
        Me.Label49.Text = "Product  Setting"
        Me.CloseButton_De_It_Setting.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseButton_De_It_Setting.Location = New System.Drawing.Point(107, 5)
        Me.CloseButton_De_It_Setting.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.CloseButton_De_It_Setting.Name = "CloseButton_De_It_Setting"
        Me.CloseButton_De_It_Setting.Size = New System.Drawing.Size(97, 49)
        Me.CloseButton_De_It_Setting.TabIndex = 264
        Me.CloseButton_De_It_Setting.Tag = "New"
        Me.CloseButton_De_It_Setting.Text = "Close"
        Me.CloseButton_De_It_Setting.UseVisualStyleBackColor = True
        Me.Save_Button_De_It_Setting.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_Button_De_It_Setting.Location = New System.Drawing.Point(3, 5)
        Me.Save_Button_De_It_Setting.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Save_Button_De_It_Setting.Name = "Save_Button_De_It_Setting"
        Me.Save_Button_De_It_Setting.Size = New System.Drawing.Size(97, 49)
        Me.Save_Button_De_It_Setting.TabIndex = 263
        Me.Save_Button_De_It_Setting.Tag = "New"
        Me.Save_Button_De_It_Setting.Text = "Save"
        Me.Save_Button_De_It_Setting.UseVisualStyleBackColor = True
        Me.De_Item_Setting_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_Item_Setting_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.De_It_DBName, Me.De_It_Display, Me.De_It_Visible, Me.De_It_Width, Me.De_It_Type, Me.De_It_Priority})
        Me.De_Item_Setting_DataGridView.Location = New System.Drawing.Point(7, 57)
        Me.De_Item_Setting_DataGridView.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Item_Setting_DataGridView.Name = "De_Item_Setting_DataGridView"
        Me.De_Item_Setting_DataGridView.Size = New System.Drawing.Size(908, 644)
        Me.De_Item_Setting_DataGridView.TabIndex = 22
        Me.De_It_DBName.HeaderText = "DBName"
        Me.De_It_DBName.Name = "De_It_DBName"
        Me.De_It_DBName.ReadOnly = True
        Me.De_It_DBName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.De_It_Display.HeaderText = "Display"
        Me.De_It_Display.Name = "De_It_Display"
        Me.De_It_Display.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.De_It_Visible.HeaderText = "Visible"
        Me.De_It_Visible.Name = "De_It_Visible"
        Me.De_It_Visible.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.De_It_Visible.Width = 50
        Me.De_It_Width.HeaderText = "Width"
        Me.De_It_Width.Name = "De_It_Width"
        Me.De_It_Width.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.De_It_Width.Width = 50
        Me.De_It_Type.HeaderText = "Type"
        Me.De_It_Type.Name = "De_It_Type"
        Me.De_It_Type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.De_It_Priority.HeaderText = "Priority"
        Me.De_It_Priority.Name = "De_It_Priority"
        Me.De_It_Priority.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.De_Item_Setting_ListBox.BackColor = System.Drawing.Color.LightSeaGreen
        Me.De_Item_Setting_ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Item_Setting_ListBox.FormattingEnabled = True
        Me.De_Item_Setting_ListBox.ItemHeight = 16
        Me.De_Item_Setting_ListBox.Location = New System.Drawing.Point(536, 721)
        Me.De_Item_Setting_ListBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Item_Setting_ListBox.Name = "De_Item_Setting_ListBox"
        Me.De_Item_Setting_ListBox.Size = New System.Drawing.Size(176, 36)
        Me.De_Item_Setting_ListBox.TabIndex = 267
        Me.De_Item_Setting_Show_BackDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_Item_Setting_Show_BackDataGridView.Location = New System.Drawing.Point(339, 721)
        Me.De_Item_Setting_Show_BackDataGridView.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Item_Setting_Show_BackDataGridView.Name = "De_Item_Setting_Show_BackDataGridView"
        Me.De_Item_Setting_Show_BackDataGridView.Size = New System.Drawing.Size(147, 63)
        Me.De_Item_Setting_Show_BackDataGridView.TabIndex = 266
        Me.De_Item_Setting_BackDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_Item_Setting_BackDataGridView.Location = New System.Drawing.Point(32, 721)
        Me.De_Item_Setting_BackDataGridView.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Item_Setting_BackDataGridView.Name = "De_Item_Setting_BackDataGridView"
        Me.De_Item_Setting_BackDataGridView.Size = New System.Drawing.Size(296, 52)
        Me.De_Item_Setting_BackDataGridView.TabIndex = 265
        Me.MasterItemPage.Controls.Add(Me.MasterProductPanel1)
        Me.MasterItemPage.Location = New System.Drawing.Point(25, 4)
        Me.MasterItemPage.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MasterItemPage.Name = "MasterItemPage"
        Me.MasterItemPage.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MasterItemPage.Size = New System.Drawing.Size(1482, 747)
        Me.MasterItemPage.TabIndex = 1
        Me.MasterItemPage.Text = "Master Product"
        Me.MasterItemPage.UseVisualStyleBackColor = True
        Me.MasterProductPanel1.BackColor = System.Drawing.Color.Pink
        Me.MasterProductPanel1.Controls.Add(Me.Label50)
        Me.MasterProductPanel1.Controls.Add(Me.De_MasterItem_Setup_2ndListBox)
        Me.MasterProductPanel1.Controls.Add(Me.CloseButton_De_MIt)
        Me.MasterProductPanel1.Controls.Add(Me.Save_Button_De_MIt)
        Me.MasterProductPanel1.Controls.Add(Me.De_MasterItem_Setup_ListBox)
        Me.MasterProductPanel1.Controls.Add(Me.De_MasterItem_Setup_DG)
        Me.MasterProductPanel1.Controls.Add(Me.De_MasterItem_Setup_Saved_DG)
        Me.MasterProductPanel1.Location = New System.Drawing.Point(9, 5)
        Me.MasterProductPanel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MasterProductPanel1.Name = "MasterProductPanel1"
        Me.MasterProductPanel1.Size = New System.Drawing.Size(1183, 849)
        Me.MasterProductPanel1.TabIndex = 268
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(217, 18)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(123, 15)
        Me.Label50.TabIndex = 304
        Me.Label50.Text = "Master Product / Item"
        Me.De_MasterItem_Setup_2ndListBox.BackColor = System.Drawing.Color.LightSeaGreen
        Me.De_MasterItem_Setup_2ndListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_MasterItem_Setup_2ndListBox.FormattingEnabled = True
        Me.De_MasterItem_Setup_2ndListBox.ItemHeight = 16
        Me.De_MasterItem_Setup_2ndListBox.Location = New System.Drawing.Point(828, 114)
        Me.De_MasterItem_Setup_2ndListBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_MasterItem_Setup_2ndListBox.Name = "De_MasterItem_Setup_2ndListBox"
        Me.De_MasterItem_Setup_2ndListBox.Size = New System.Drawing.Size(88, 36)
        Me.De_MasterItem_Setup_2ndListBox.TabIndex = 303
        Me.CloseButton_De_MIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseButton_De_MIt.Location = New System.Drawing.Point(113, 12)
        Me.CloseButton_De_MIt.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.CloseButton_De_MIt.Name = "CloseButton_De_MIt"
        Me.CloseButton_De_MIt.Size = New System.Drawing.Size(97, 49)
        Me.CloseButton_De_MIt.TabIndex = 301
        Me.CloseButton_De_MIt.Tag = "New"
        Me.CloseButton_De_MIt.Text = "Close"
        Me.CloseButton_De_MIt.UseVisualStyleBackColor = True
        Me.Save_Button_De_MIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_Button_De_MIt.Location = New System.Drawing.Point(9, 10)
        Me.Save_Button_De_MIt.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Save_Button_De_MIt.Name = "Save_Button_De_MIt"
        Me.Save_Button_De_MIt.Size = New System.Drawing.Size(97, 49)
        Me.Save_Button_De_MIt.TabIndex = 300
        Me.Save_Button_De_MIt.Tag = "New"
        Me.Save_Button_De_MIt.Text = "Save"
        Me.Save_Button_De_MIt.UseVisualStyleBackColor = True
        Me.De_MasterItem_Setup_ListBox.BackColor = System.Drawing.Color.LightSeaGreen
        Me.De_MasterItem_Setup_ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_MasterItem_Setup_ListBox.FormattingEnabled = True
        Me.De_MasterItem_Setup_ListBox.ItemHeight = 16
        Me.De_MasterItem_Setup_ListBox.Location = New System.Drawing.Point(1031, 112)
        Me.De_MasterItem_Setup_ListBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_MasterItem_Setup_ListBox.Name = "De_MasterItem_Setup_ListBox"
        Me.De_MasterItem_Setup_ListBox.Size = New System.Drawing.Size(88, 36)
        Me.De_MasterItem_Setup_ListBox.TabIndex = 299
        Me.De_MasterItem_Setup_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_MasterItem_Setup_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.De_MIt_DBName, Me.De_MIt_Display, Me.De_MIt_Hide, Me.De_MIt_Width})
        Me.De_MasterItem_Setup_DG.Location = New System.Drawing.Point(3, 62)
        Me.De_MasterItem_Setup_DG.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_MasterItem_Setup_DG.Name = "De_MasterItem_Setup_DG"
        Me.De_MasterItem_Setup_DG.Size = New System.Drawing.Size(755, 709)
        Me.De_MasterItem_Setup_DG.TabIndex = 298
        Me.De_MIt_DBName.HeaderText = "DBName"
        Me.De_MIt_DBName.Name = "De_MIt_DBName"
        Me.De_MIt_DBName.ReadOnly = True
        Me.De_MIt_Display.HeaderText = "Display"
        Me.De_MIt_Display.Name = "De_MIt_Display"
        Me.De_MIt_Hide.HeaderText = "Hide=2"
        Me.De_MIt_Hide.Name = "De_MIt_Hide"
        Me.De_MIt_Width.HeaderText = "Width"
        Me.De_MIt_Width.Name = "De_MIt_Width"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_MasterItem_Setup_Saved_DG.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.De_MasterItem_Setup_Saved_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.De_MasterItem_Setup_Saved_DG.DefaultCellStyle = DataGridViewCellStyle5
        Me.De_MasterItem_Setup_Saved_DG.EnableHeadersVisualStyles = False
        Me.De_MasterItem_Setup_Saved_DG.Location = New System.Drawing.Point(765, 110)
        Me.De_MasterItem_Setup_Saved_DG.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_MasterItem_Setup_Saved_DG.Name = "De_MasterItem_Setup_Saved_DG"
        Me.De_MasterItem_Setup_Saved_DG.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_MasterItem_Setup_Saved_DG.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.De_MasterItem_Setup_Saved_DG.RowHeadersVisible = False
        Me.De_MasterItem_Setup_Saved_DG.RowTemplate.Height = 24
        Me.De_MasterItem_Setup_Saved_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.De_MasterItem_Setup_Saved_DG.Size = New System.Drawing.Size(329, 132)
        Me.De_MasterItem_Setup_Saved_DG.TabIndex = 302
        Me.De_MasterItem_Setup_Saved_DG.TabStop = False
        Me.OtherMainPage.Controls.Add(Me.Setting_TabControl2)
        Me.OtherMainPage.Controls.Add(Me.OtherMainSetting_DataGridView)
        Me.OtherMainPage.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherMainPage.Location = New System.Drawing.Point(25, 4)
        Me.OtherMainPage.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OtherMainPage.Name = "OtherMainPage"
        Me.OtherMainPage.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.OtherMainPage.Size = New System.Drawing.Size(1482, 747)
        Me.OtherMainPage.TabIndex = 2
        Me.OtherMainPage.Text = "Other Main Setting"
        Me.OtherMainPage.UseVisualStyleBackColor = True
        Me.Setting_TabControl2.Controls.Add(Me.Setting_Main_TabPage)
        Me.Setting_TabControl2.Controls.Add(Me.Setting_Add01_TabPage)
        Me.Setting_TabControl2.Controls.Add(Me.Setting_Add02_TabPage)
        Me.Setting_TabControl2.Location = New System.Drawing.Point(7, 10)
        Me.Setting_TabControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.Setting_TabControl2.Name = "Setting_TabControl2"
        Me.Setting_TabControl2.SelectedIndex = 0
        Me.Setting_TabControl2.Size = New System.Drawing.Size(1701, 833)
        Me.Setting_TabControl2.TabIndex = 499
        Me.Setting_Main_TabPage.Controls.Add(Me.Total_Help_GroupBox)
        Me.Setting_Main_TabPage.Controls.Add(Me.Limit_Ref_TextBox)
        Me.Setting_Main_TabPage.Controls.Add(Me.DocRef_Sort_Enable_CheckBox)
        Me.Setting_Main_TabPage.Controls.Add(Me.DecRefAdjHeight_CheckBox)
        Me.Setting_Main_TabPage.Controls.Add(Me.Help_ALL_CheckBox1)
        Me.Setting_Main_TabPage.Controls.Add(Me.Ref_TextBox_CheckBox)
        Me.Setting_Main_TabPage.Controls.Add(Me.ReferenceHelp_CheckBox)
        Me.Setting_Main_TabPage.Controls.Add(Me.WidthIncrease_Button)
        Me.Setting_Main_TabPage.Controls.Add(Me.Label53)
        Me.Setting_Main_TabPage.Controls.Add(Me.De_PaymentSetupDataGridView1)
        Me.Setting_Main_TabPage.Controls.Add(Me.DownBtn_CB)
        Me.Setting_Main_TabPage.Controls.Add(Me.WithOutFinancialControl_TB)
        Me.Setting_Main_TabPage.Controls.Add(Me.AlbumSize_DG)
        Me.Setting_Main_TabPage.Controls.Add(Me.Label35)
        Me.Setting_Main_TabPage.Controls.Add(Me.ST_Exempted_Sale)
        Me.Setting_Main_TabPage.Controls.Add(Me.De_StockNoDisplay_GB)
        Me.Setting_Main_TabPage.Controls.Add(Me.DualBackColor_CB)
        Me.Setting_Main_TabPage.Controls.Add(Me.DualColorRow_CheckBox)
        Me.Setting_Main_TabPage.Controls.Add(Me.GroupBox7)
        Me.Setting_Main_TabPage.Controls.Add(Me.AutosetPanel1)
        Me.Setting_Main_TabPage.Controls.Add(Me.Delete_All_Trans_CheckBox)
        Me.Setting_Main_TabPage.Controls.Add(Me.GroupBox6)
        Me.Setting_Main_TabPage.Controls.Add(Me.Select_GroupBox1)
        Me.Setting_Main_TabPage.Controls.Add(Me.Contiue_TranNo_CB)
        Me.Setting_Main_TabPage.Controls.Add(Me.HEADITEM_CheckBox)
        Me.Setting_Main_TabPage.Controls.Add(Me.Save_Button_OtherMainSetting)
        Me.Setting_Main_TabPage.Controls.Add(Me.Label19)
        Me.Setting_Main_TabPage.Controls.Add(Me.Label65)
        Me.Setting_Main_TabPage.Controls.Add(Me.cboPrinter)
        Me.Setting_Main_TabPage.Controls.Add(Me.De_PrintDocumentGroupBox1)
        Me.Setting_Main_TabPage.Controls.Add(Me.Type_DGView)
        Me.Setting_Main_TabPage.Controls.Add(Me.De_DefaultPrinter_LB)
        Me.Setting_Main_TabPage.Controls.Add(Me.Previous_TransNumber)
        Me.Setting_Main_TabPage.Controls.Add(Me.MRPValue0_Blank_CB)
        Me.Setting_Main_TabPage.Controls.Add(Me.BOLDITEM_CheckBox)
        Me.Setting_Main_TabPage.Controls.Add(Me.Lan_MaGroupBox11)
        Me.Setting_Main_TabPage.Controls.Add(Me.De_ConSol_GST_Percentage_CheckBox4)
        Me.Setting_Main_TabPage.Controls.Add(Me.Lang_ComboBox1)
        Me.Setting_Main_TabPage.Controls.Add(Me.GroupBox17)
        Me.Setting_Main_TabPage.Controls.Add(Me.De_WaitPrintSelect_CheckBox1)
        Me.Setting_Main_TabPage.Controls.Add(Me.Search_CVNameAnyPart_CB)
        Me.Setting_Main_TabPage.Controls.Add(Me.SearchProductNameAnyPart_CB)
        Me.Setting_Main_TabPage.Controls.Add(Me.With_HSN_CheckBox)
        Me.Setting_Main_TabPage.Controls.Add(Me.De_HeaderGST_Sort_CheckBox3)
        Me.Setting_Main_TabPage.Controls.Add(Me.De_PrintMultiple_CheckBox)
        Me.Setting_Main_TabPage.Controls.Add(Me.De_ConSol_GST_CheckBox4)
        Me.Setting_Main_TabPage.Controls.Add(Me.Search_NameAnyPart_CB)
        Me.Setting_Main_TabPage.Location = New System.Drawing.Point(4, 25)
        Me.Setting_Main_TabPage.Margin = New System.Windows.Forms.Padding(4)
        Me.Setting_Main_TabPage.Name = "Setting_Main_TabPage"
        Me.Setting_Main_TabPage.Padding = New System.Windows.Forms.Padding(4)
        Me.Setting_Main_TabPage.Size = New System.Drawing.Size(1693, 804)
        Me.Setting_Main_TabPage.TabIndex = 0
        Me.Setting_Main_TabPage.Text = "Main"
        Me.Setting_Main_TabPage.UseVisualStyleBackColor = True
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_TB_022)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_CB_022)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_TB_01)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_CB_01)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_TB_13)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_CB_13)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_TB_15)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_CB_15)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_TB_16)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_TB_14)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_TB_12)
        Me.Total_Help_GroupBox.Controls.Add(Me.Total_help_TB_11)
    End Sub
End Class
