Partial Class MasterItem
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MasterItem))
        '
        'Purd_Qty
        '
        Me.Purd_Qty.Width = 60
        '
        'Purd_MSP
        '
        Me.Purd_MSP.HeaderText = "MSP"
        Me.Purd_MSP.Name = "Purd_MSP"
        Me.Purd_MSP.Width = 60
        '
        'Purd_MRP
        '
        Me.Purd_MRP.HeaderText = "MRP"
        Me.Purd_MRP.Name = "Purd_MRP"
        Me.Purd_MRP.Width = 60
        '
        'Purd_SPrice01
        '
        Me.Purd_SPrice01.HeaderText = "SPrice01"
        Me.Purd_SPrice01.Name = "Purd_SPrice01"
        Me.Purd_SPrice01.Width = 60
        '
        'Purd_SPrice02
        '
        Me.Purd_SPrice02.HeaderText = "SPrice02"
        Me.Purd_SPrice02.Name = "Purd_SPrice02"
        Me.Purd_SPrice02.Width = 60
        '
        'Purd_SPrice03
        '
        Me.Purd_SPrice03.HeaderText = "SPrice03"
        Me.Purd_SPrice03.Name = "Purd_SPrice03"
        Me.Purd_SPrice03.Width = 60
        '
        'Purd_Exp_Date
        '
        Me.Purd_Exp_Date.HeaderText = "Exp_Date"
        Me.Purd_Exp_Date.Name = "Purd_Exp_Date"
        '
        'Purd_Date_Extra_1
        '
        Me.Purd_Date_Extra_1.HeaderText = "Date_Extra_1"
        Me.Purd_Date_Extra_1.Name = "Purd_Date_Extra_1"
        '
        'Purd_Date_Extra_2
        '
        Me.Purd_Date_Extra_2.HeaderText = "Date_Extra_2"
        Me.Purd_Date_Extra_2.Name = "Purd_Date_Extra_2"
        Me.Purd_Date_Extra_2.Visible = False
        '
        'Purd_Field1
        '
        Me.Purd_Field1.HeaderText = "Field_1"
        Me.Purd_Field1.Name = "Purd_Field1"
        '
        'Purd_Field2
        '
        Me.Purd_Field2.HeaderText = "Field2"
        Me.Purd_Field2.Name = "Purd_Field2"
        '
        'Purd_Field3
        '
        Me.Purd_Field3.HeaderText = "Field3"
        Me.Purd_Field3.Name = "Purd_Field3"
        '
        'Purd_ItemNameLocalLangEng
        '
        Me.Purd_ItemNameLocalLangEng.HeaderText = "Lang Eng"
        Me.Purd_ItemNameLocalLangEng.Name = "Purd_ItemNameLocalLangEng"
        '
        'Purd_SerialNo
        '
        Me.Purd_SerialNo.HeaderText = "SerialNo"
        Me.Purd_SerialNo.Name = "Purd_SerialNo"
        '
        'Purd_Warranty
        '
        Me.Purd_Warranty.HeaderText = "Warranty"
        Me.Purd_Warranty.Name = "Purd_Warranty"
        '
        'Purd_Other1
        '
        Me.Purd_Other1.HeaderText = "Other1"
        Me.Purd_Other1.Name = "Purd_Other1"
        '
        'Purd_Other2
        '
        Me.Purd_Other2.HeaderText = "Other2"
        Me.Purd_Other2.Name = "Purd_Other2"
        '
        'Purd_Other3
        '
        Me.Purd_Other3.HeaderText = "Other3"
        Me.Purd_Other3.Name = "Purd_Other3"
        '
        'Temp_DateTimePicker
        '
        Me.Temp_DateTimePicker.Location = New System.Drawing.Point(602, 13)
        Me.Temp_DateTimePicker.Name = "Temp_DateTimePicker"
        Me.Temp_DateTimePicker.Size = New System.Drawing.Size(19, 22)
        Me.Temp_DateTimePicker.TabIndex = 308
        '
        'QrCode_ListBox
        '
        Me.QrCode_ListBox.FormattingEnabled = True
        Me.QrCode_ListBox.ItemHeight = 16
        Me.QrCode_ListBox.Location = New System.Drawing.Point(772, 130)
        Me.QrCode_ListBox.Name = "QrCode_ListBox"
        Me.QrCode_ListBox.Size = New System.Drawing.Size(120, 84)
        Me.QrCode_ListBox.TabIndex = 309
        '
        'CY_Label
        '
        Me.CY_Label.AutoSize = True
        Me.CY_Label.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CY_Label.Location = New System.Drawing.Point(16, 44)
        Me.CY_Label.Name = "CY_Label"
        Me.CY_Label.Size = New System.Drawing.Size(37, 16)
        Me.CY_Label.TabIndex = 495
        Me.CY_Label.Text = "F-Year"
        Me.CY_Label.Visible = False
        '
        'ALL_Help_GroupBox
        '
        Me.ALL_Help_GroupBox.BackColor = System.Drawing.Color.LightSeaGreen
        Me.ALL_Help_GroupBox.Controls.Add(Me.ALL_Help_TB)
        Me.ALL_Help_GroupBox.Controls.Add(Me.ALLHelp_Close_Button)
        Me.ALL_Help_GroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALL_Help_GroupBox.Location = New System.Drawing.Point(12, 236)
        Me.ALL_Help_GroupBox.Name = "ALL_Help_GroupBox"
        Me.ALL_Help_GroupBox.Size = New System.Drawing.Size(40, 113)
        Me.ALL_Help_GroupBox.TabIndex = 494
        Me.ALL_Help_GroupBox.TabStop = False
        Me.ALL_Help_GroupBox.Text = "Help"
        Me.ALL_Help_GroupBox.Visible = False
        '
        'ALL_Help_TB
        '
        Me.ALL_Help_TB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ALL_Help_TB.Font = New System.Drawing.Font("MS Reference Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALL_Help_TB.Location = New System.Drawing.Point(7, 29)
        Me.ALL_Help_TB.Name = "ALL_Help_TB"
        Me.ALL_Help_TB.Size = New System.Drawing.Size(129, 83)
        Me.ALL_Help_TB.TabIndex = 2
        Me.ALL_Help_TB.Text = "Label31"
        '
        'ALLHelp_Close_Button
        '
        Me.ALLHelp_Close_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALLHelp_Close_Button.Location = New System.Drawing.Point(40, 8)
        Me.ALLHelp_Close_Button.Name = "ALLHelp_Close_Button"
        Me.ALLHelp_Close_Button.Size = New System.Drawing.Size(77, 20)
        Me.ALLHelp_Close_Button.TabIndex = 1
        Me.ALLHelp_Close_Button.Text = "Close"
        Me.ALLHelp_Close_Button.UseVisualStyleBackColor = True
        '
        'HSN_DataGridViewPP
        '
        Me.HSN_DataGridViewPP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HSN_DataGridViewPP.Location = New System.Drawing.Point(700, 17)
        Me.HSN_DataGridViewPP.Name = "HSN_DataGridViewPP"
        Me.HSN_DataGridViewPP.Size = New System.Drawing.Size(338, 101)
        Me.HSN_DataGridViewPP.TabIndex = 492
        '
        'OStk_DateTimePicker1
        '
        Me.OStk_DateTimePicker1.Location = New System.Drawing.Point(201, 21)
        Me.OStk_DateTimePicker1.Name = "OStk_DateTimePicker1"
        Me.OStk_DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.OStk_DateTimePicker1.TabIndex = 491
        '
        'LoginPanel1
        '
        Me.LoginPanel1.BackColor = System.Drawing.Color.Transparent
        Me.LoginPanel1.Controls.Add(Me.Current_Master)
        Me.LoginPanel1.Controls.Add(Me.CategoryLB)
        Me.LoginPanel1.Controls.Add(Me.SystemNo)
        Me.LoginPanel1.Controls.Add(Me.Label22)
        Me.LoginPanel1.Controls.Add(Me.Label11)
        Me.LoginPanel1.Controls.Add(Me.Label17)
        Me.LoginPanel1.Controls.Add(Me.LoginPersonName)
        Me.LoginPanel1.Controls.Add(Me.Label41)
        Me.LoginPanel1.Controls.Add(Me.LoginTime)
        Me.LoginPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginPanel1.Location = New System.Drawing.Point(1211, 12)
        Me.LoginPanel1.Name = "LoginPanel1"
        Me.LoginPanel1.Size = New System.Drawing.Size(271, 57)
        Me.LoginPanel1.TabIndex = 490
        '
        'Current_Master
        '
        Me.Current_Master.AutoSize = True
        Me.Current_Master.Font = New System.Drawing.Font("Cooper Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Current_Master.ForeColor = System.Drawing.Color.DimGray
        Me.Current_Master.Location = New System.Drawing.Point(146, 16)
        Me.Current_Master.Name = "Current_Master"
        Me.Current_Master.Size = New System.Drawing.Size(104, 14)
        Me.Current_Master.TabIndex = 237
        Me.Current_Master.Text = "Current_Master"
        '
        'CategoryLB
        '
        Me.CategoryLB.AutoSize = True
        Me.CategoryLB.Font = New System.Drawing.Font("Cooper Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategoryLB.ForeColor = System.Drawing.Color.DimGray
        Me.CategoryLB.Location = New System.Drawing.Point(172, 29)
        Me.CategoryLB.Name = "CategoryLB"
        Me.CategoryLB.Size = New System.Drawing.Size(79, 14)
        Me.CategoryLB.TabIndex = 7
        Me.CategoryLB.Text = "CategoryLB"
        '
        'SystemNo
        '
        Me.SystemNo.AutoSize = True
        Me.SystemNo.BackColor = System.Drawing.Color.Transparent
        Me.SystemNo.Font = New System.Drawing.Font("Cooper Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemNo.ForeColor = System.Drawing.Color.DimGray
        Me.SystemNo.Location = New System.Drawing.Point(75, 29)
        Me.SystemNo.Name = "SystemNo"
        Me.SystemNo.Size = New System.Drawing.Size(14, 14)
        Me.SystemNo.TabIndex = 233
        Me.SystemNo.Text = "1"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Cooper Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.Location = New System.Drawing.Point(89, 29)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(77, 14)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "Cagtegory.:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Cooper Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.Location = New System.Drawing.Point(4, 3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(86, 14)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Login Name :"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Cooper Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.Location = New System.Drawing.Point(3, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(84, 14)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Login Time  :"
        '
        'LoginPersonName
        '
        Me.LoginPersonName.AutoSize = True
        Me.LoginPersonName.Font = New System.Drawing.Font("Cooper Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginPersonName.ForeColor = System.Drawing.Color.DimGray
        Me.LoginPersonName.Location = New System.Drawing.Point(88, 4)
        Me.LoginPersonName.Name = "LoginPersonName"
        Me.LoginPersonName.Size = New System.Drawing.Size(86, 14)
        Me.LoginPersonName.TabIndex = 2
        Me.LoginPersonName.Text = "Login Name :"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Cooper Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.DimGray
        Me.Label41.Location = New System.Drawing.Point(3, 29)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(89, 14)
        Me.Label41.TabIndex = 4
        Me.Label41.Text = "System No.   :"
        '
        'LoginTime
        '
        Me.LoginTime.AutoSize = True
        Me.LoginTime.Font = New System.Drawing.Font("Cooper Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginTime.ForeColor = System.Drawing.Color.DimGray
        Me.LoginTime.Location = New System.Drawing.Point(88, 17)
        Me.LoginTime.Name = "LoginTime"
        Me.LoginTime.Size = New System.Drawing.Size(44, 14)
        Me.LoginTime.TabIndex = 3
        Me.LoginTime.Text = "Time :"
        '
        'Lang_Eng_ListBox5
        '
        Me.Lang_Eng_ListBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lang_Eng_ListBox5.FormattingEnabled = True
        Me.Lang_Eng_ListBox5.ItemHeight = 20
        Me.Lang_Eng_ListBox5.Location = New System.Drawing.Point(440, 17)
        Me.Lang_Eng_ListBox5.Name = "Lang_Eng_ListBox5"
        Me.Lang_Eng_ListBox5.Size = New System.Drawing.Size(109, 24)
        Me.Lang_Eng_ListBox5.TabIndex = 489
        Me.Lang_Eng_ListBox5.TabStop = False
        Me.Lang_Eng_ListBox5.Visible = False
        '
        'Lang_ListBox4
        '
        Me.Lang_ListBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lang_ListBox4.FormattingEnabled = True
        Me.Lang_ListBox4.ItemHeight = 20
        Me.Lang_ListBox4.Location = New System.Drawing.Point(22, 17)
        Me.Lang_ListBox4.Name = "Lang_ListBox4"
        Me.Lang_ListBox4.Size = New System.Drawing.Size(148, 24)
        Me.Lang_ListBox4.TabIndex = 488
        Me.Lang_ListBox4.TabStop = False
        Me.Lang_ListBox4.Visible = False
        '
        'myPictureBox
        '
        Me.myPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.myPictureBox.Location = New System.Drawing.Point(590, 17)
        Me.myPictureBox.Name = "myPictureBox"
        Me.myPictureBox.Size = New System.Drawing.Size(77, 39)
        Me.myPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.myPictureBox.TabIndex = 487
        Me.myPictureBox.TabStop = False
        Me.myPictureBox.Visible = False
        '
        'ListBox3
        '
        Me.ListBox3.Font = New System.Drawing.Font("Bookman Old Style", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 18
        Me.ListBox3.Location = New System.Drawing.Point(846, 8)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(337, 76)
        Me.ListBox3.TabIndex = 486
        Me.ListBox3.TabStop = False
        Me.ListBox3.Visible = False
        '
        'ChangeTimer1
        '
        Me.ChangeTimer1.Interval = 2500
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'ToolTip_ALL
        '
        Me.ToolTip_ALL.AutoPopDelay = 5000000
        Me.ToolTip_ALL.InitialDelay = 0
        Me.ToolTip_ALL.IsBalloon = True
        Me.ToolTip_ALL.OwnerDraw = True
        Me.ToolTip_ALL.ReshowDelay = 100
        Me.ToolTip_ALL.ShowAlways = True
        Me.ToolTip_ALL.UseAnimation = False
        '
        'List_ItemCode
        '
        Me.List_ItemCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.List_ItemCode.FormattingEnabled = True
        Me.List_ItemCode.ItemHeight = 20
        Me.List_ItemCode.Location = New System.Drawing.Point(1095, 132)
        Me.List_ItemCode.Name = "List_ItemCode"
        Me.List_ItemCode.Size = New System.Drawing.Size(148, 24)
        Me.List_ItemCode.TabIndex = 498
        Me.List_ItemCode.TabStop = False
        Me.List_ItemCode.Visible = False
        '
        'GoTo_Button
        '
        Me.GoTo_Button.BackColor = System.Drawing.Color.White
        Me.GoTo_Button.Font = New System.Drawing.Font("Britannic Bold", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GoTo_Button.ForeColor = System.Drawing.Color.SaddleBrown
        Me.GoTo_Button.Location = New System.Drawing.Point(74, 47)
        Me.GoTo_Button.Name = "GoTo_Button"
        Me.GoTo_Button.Size = New System.Drawing.Size(40, 38)
        Me.GoTo_Button.TabIndex = 532
        Me.GoTo_Button.Text = "Go To =>"
        Me.GoTo_Button.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GoTo_Button.UseVisualStyleBackColor = False
        '
        'Goto_ListBox
        '
        Me.Goto_ListBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Goto_ListBox.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Goto_ListBox.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Goto_ListBox.FormattingEnabled = True
        Me.Goto_ListBox.ItemHeight = 15
        Me.Goto_ListBox.Location = New System.Drawing.Point(117, 45)
        Me.Goto_ListBox.Name = "Goto_ListBox"
        Me.Goto_ListBox.Size = New System.Drawing.Size(77, 49)
        Me.Goto_ListBox.TabIndex = 531
        Me.Goto_ListBox.Visible = False
        '
        'MasterItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1604, 725)
        Me.Controls.Add(Me.GoTo_Button)
        Me.Controls.Add(Me.Goto_ListBox)
        Me.Controls.Add(Me.Setting_GroupBox1)
        Me.Controls.Add(Me.HSN_HelpGroupBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.List_ItemCode)
        Me.Controls.Add(Me.CY_Label)
        Me.Controls.Add(Me.LoginPanel1)
        Me.Controls.Add(Me.ALL_Help_GroupBox)
        Me.Controls.Add(Me.HSN_DataGridViewPP)
        Me.Controls.Add(Me.OStk_DateTimePicker1)
        Me.Controls.Add(Me.Lang_Eng_ListBox5)
        Me.Controls.Add(Me.Lang_ListBox4)
        Me.Controls.Add(Me.myPictureBox)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.PurGroupBox1)
        Me.Name = "MasterItem"
        Me.Text = "Form2"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.HSN_DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Save_Panel.ResumeLayout(False)
        Me.Save_Panel.PerformLayout()
        Me.Multi_GroupBox.ResumeLayout(False)
        CType(Me.ItemMultiField_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewDataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.PCC_SV_Panel.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.BP_S_Panel4.ResumeLayout(False)
        Me.AdminGroup.ResumeLayout(False)
        Me.AdminGroup.PerformLayout()
        CType(Me.EdgeOld_Data_DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.IteamManipulationPanel1.ResumeLayout(False)
        Me.IteamManipulationPanel1.PerformLayout()
        CType(Me.ItemManipulation_DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.BarcodeSetting_TabControl.ResumeLayout(False)
        Me.Bar_AddL_TabPage.ResumeLayout(False)
        Me.Bar_AddL_TabPage.PerformLayout()
        CType(Me.Add_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar_Setting_TabPage.ResumeLayout(False)
        Me.Bar_Setting_TabPage.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox_BarcodAutoSize.ResumeLayout(False)
        Me.GroupBox_BarcodAutoSize.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.bAR_GroupBox1.ResumeLayout(False)
        Me.bAR_GroupBox1.PerformLayout()
        CType(Me.Barcode_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picBarcode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintSetup_DataGridView_Show, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.De_PrintSetup_Main_DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HSN_HelpGroupBox1.ResumeLayout(False)
        Me.HSN_HelpGroupBox1.PerformLayout()
        CType(Me.HSNT_Original_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSNT_DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HsnSac_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSN_Help_DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Setting_GroupBox1.ResumeLayout(False)
        Me.Setting_GroupBox1.PerformLayout()
        Me.Item_TabControl.ResumeLayout(False)
        Me.ItemColTabPage.ResumeLayout(False)
        CType(Me.Setting_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemOtherTabPage.ResumeLayout(False)
        Me.ItemOtherTabPage.PerformLayout()
        CType(Me.Rack_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HelpDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PurGroupBox1.ResumeLayout(False)
        Me.PurGroupBox1.PerformLayout()
        CType(Me.Setting_Pur_Prod_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pur_Main_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pur_Manipulat_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ALL_Help_GroupBox.ResumeLayout(False)
        CType(Me.HSN_DataGridViewPP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoginPanel1.ResumeLayout(False)
        Me.LoginPanel1.PerformLayout()
        CType(Me.myPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
