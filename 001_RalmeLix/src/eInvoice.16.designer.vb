Partial Class eInvoice
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Me.Label373.Text = "Transin / GSTIN"
        '
        'TabPage54
        '
        Me.TabPage54.Controls.Add(Me.Label91)
        Me.TabPage54.Controls.Add(Me.Cancel_Eway_Bill_Inv_Btn)
        Me.TabPage54.Controls.Add(Me.cancel_reason_No_TB)
        Me.TabPage54.Controls.Add(Me.CancelIRN_Btn)
        Me.TabPage54.Controls.Add(Me.Cancel_irn_RB_C_2)
        Me.TabPage54.Controls.Add(Me.Cancel_irn_RB_C_1)
        Me.TabPage54.Controls.Add(Me.Cancel_irn_RB_C_0)
        Me.TabPage54.Controls.Add(Me.Cancel_irn_RB_None)
        Me.TabPage54.Controls.Add(Me.eway_cancel_No_CBx)
        Me.TabPage54.Controls.Add(Me.Label487)
        Me.TabPage54.Controls.Add(Me.cancel_remarks_CBx)
        Me.TabPage54.Controls.Add(Me.Label486)
        Me.TabPage54.Controls.Add(Me.cancel_reason_Cbx)
        Me.TabPage54.Controls.Add(Me.Label412)
        Me.TabPage54.Location = New System.Drawing.Point(25, 4)
        Me.TabPage54.Name = "TabPage54"
        Me.TabPage54.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage54.Size = New System.Drawing.Size(979, 613)
        Me.TabPage54.TabIndex = 2
        Me.TabPage54.Text = "CANCEL"
        Me.TabPage54.UseVisualStyleBackColor = True
        '
        'Cancel_Eway_Bill_Inv_Btn
        '
        Me.Cancel_Eway_Bill_Inv_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Cancel_Eway_Bill_Inv_Btn.Location = New System.Drawing.Point(517, 242)
        Me.Cancel_Eway_Bill_Inv_Btn.Name = "Cancel_Eway_Bill_Inv_Btn"
        Me.Cancel_Eway_Bill_Inv_Btn.Size = New System.Drawing.Size(143, 44)
        Me.Cancel_Eway_Bill_Inv_Btn.TabIndex = 492
        Me.Cancel_Eway_Bill_Inv_Btn.Text = "Cancel E Way Bill"
        Me.Cancel_Eway_Bill_Inv_Btn.UseVisualStyleBackColor = False
        Me.Cancel_Eway_Bill_Inv_Btn.Visible = False
        '
        'CancelIRN_Btn
        '
        Me.CancelIRN_Btn.BackColor = System.Drawing.Color.Red
        Me.CancelIRN_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelIRN_Btn.ForeColor = System.Drawing.Color.White
        Me.CancelIRN_Btn.Location = New System.Drawing.Point(22, 244)
        Me.CancelIRN_Btn.Name = "CancelIRN_Btn"
        Me.CancelIRN_Btn.Size = New System.Drawing.Size(436, 44)
        Me.CancelIRN_Btn.TabIndex = 490
        Me.CancelIRN_Btn.Text = "Cancel IRN"
        Me.CancelIRN_Btn.UseVisualStyleBackColor = False
        '
        'Cancel_irn_RB_C_2
        '
        Me.Cancel_irn_RB_C_2.AutoSize = True
        Me.Cancel_irn_RB_C_2.Location = New System.Drawing.Point(60, 77)
        Me.Cancel_irn_RB_C_2.Name = "Cancel_irn_RB_C_2"
        Me.Cancel_irn_RB_C_2.Size = New System.Drawing.Size(273, 20)
        Me.Cancel_irn_RB_C_2.TabIndex = 323
        Me.Cancel_irn_RB_C_2.Text = "eway_cancel : ""2"" then both will get cancel"
        Me.Cancel_irn_RB_C_2.UseVisualStyleBackColor = True
        '
        'Cancel_irn_RB_C_1
        '
        Me.Cancel_irn_RB_C_1.AutoSize = True
        Me.Cancel_irn_RB_C_1.Location = New System.Drawing.Point(59, 54)
        Me.Cancel_irn_RB_C_1.Name = "Cancel_irn_RB_C_1"
        Me.Cancel_irn_RB_C_1.Size = New System.Drawing.Size(337, 20)
        Me.Cancel_irn_RB_C_1.TabIndex = 322
        Me.Cancel_irn_RB_C_1.Text = "eway_cancel : ""1"" then only E-Way Bill will get cancel"
        Me.Cancel_irn_RB_C_1.UseVisualStyleBackColor = True
        '
        'Cancel_irn_RB_C_0
        '
        Me.Cancel_irn_RB_C_0.AutoSize = True
        Me.Cancel_irn_RB_C_0.Location = New System.Drawing.Point(61, 30)
        Me.Cancel_irn_RB_C_0.Name = "Cancel_irn_RB_C_0"
        Me.Cancel_irn_RB_C_0.Size = New System.Drawing.Size(396, 20)
        Me.Cancel_irn_RB_C_0.TabIndex = 321
        Me.Cancel_irn_RB_C_0.Text = "eway_cancel : ""0"" or ""empty"" then only E-Invoice will get cancel"
        Me.Cancel_irn_RB_C_0.UseVisualStyleBackColor = True
        '
        'Cancel_irn_RB_None
        '
        Me.Cancel_irn_RB_None.AutoSize = True
        Me.Cancel_irn_RB_None.Checked = True
        Me.Cancel_irn_RB_None.Location = New System.Drawing.Point(61, 5)
        Me.Cancel_irn_RB_None.Name = "Cancel_irn_RB_None"
        Me.Cancel_irn_RB_None.Size = New System.Drawing.Size(58, 20)
        Me.Cancel_irn_RB_None.TabIndex = 320
        Me.Cancel_irn_RB_None.TabStop = True
        Me.Cancel_irn_RB_None.Text = "None"
        Me.Cancel_irn_RB_None.UseVisualStyleBackColor = True
        '
        'eway_cancel_No_CBx
        '
        Me.eway_cancel_No_CBx.Enabled = False
        Me.eway_cancel_No_CBx.FormattingEnabled = True
        Me.eway_cancel_No_CBx.Location = New System.Drawing.Point(118, 195)
        Me.eway_cancel_No_CBx.Name = "eway_cancel_No_CBx"
        Me.eway_cancel_No_CBx.Size = New System.Drawing.Size(113, 24)
        Me.eway_cancel_No_CBx.TabIndex = 319
        Me.eway_cancel_No_CBx.Text = "2"
        '
        'Label487
        '
        Me.Label487.AutoSize = True
        Me.Label487.Location = New System.Drawing.Point(13, 198)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(89, 16)
        Me.Label487.TabIndex = 318
        Me.Label487.Text = "eway_cancel "
        '
        'cancel_remarks_CBx
        '
        Me.cancel_remarks_CBx.Enabled = False
        Me.cancel_remarks_CBx.FormattingEnabled = True
        Me.cancel_remarks_CBx.Items.AddRange(New Object() {"Wrong entry"})
        Me.cancel_remarks_CBx.Location = New System.Drawing.Point(118, 120)
        Me.cancel_remarks_CBx.Name = "cancel_remarks_CBx"
        Me.cancel_remarks_CBx.Size = New System.Drawing.Size(339, 24)
        Me.cancel_remarks_CBx.TabIndex = 317
        Me.cancel_remarks_CBx.Text = "Wrong entry"
        '
        'Label486
        '
        Me.Label486.AutoSize = True
        Me.Label486.Location = New System.Drawing.Point(199, 391)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(103, 16)
        Me.Label486.TabIndex = 316
        Me.Label486.Text = "cancel_remarks"
        '
        'cancel_reason_Cbx
        '
        Me.cancel_reason_Cbx.FormattingEnabled = True
        Me.cancel_reason_Cbx.Location = New System.Drawing.Point(317, 384)
        Me.cancel_reason_Cbx.Name = "cancel_reason_Cbx"
        Me.cancel_reason_Cbx.Size = New System.Drawing.Size(340, 24)
        Me.cancel_reason_Cbx.TabIndex = 315
        Me.cancel_reason_Cbx.Text = "Wrong entry"
        '
        'Label412
        '
        Me.Label412.AutoSize = True
        Me.Label412.Location = New System.Drawing.Point(6, 162)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(96, 16)
        Me.Label412.TabIndex = 314
        Me.Label412.Text = "cancel_reason"
        '
        'Transaction_TabPage
        '
        Me.Transaction_TabPage.Controls.Add(Me.Main_Json_Org_RT)
        Me.Transaction_TabPage.Controls.Add(Me.Main_Json_RT)
        Me.Transaction_TabPage.Controls.Add(Me.Buyer_Details_GroupBox)
        Me.Transaction_TabPage.Controls.Add(Me.Seller_Details_GroupBox)
        Me.Transaction_TabPage.Controls.Add(Me.GroupBox21)
        Me.Transaction_TabPage.Controls.Add(Me.GroupBox20)
        Me.Transaction_TabPage.Location = New System.Drawing.Point(4, 28)
        Me.Transaction_TabPage.Name = "Transaction_TabPage"
        Me.Transaction_TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Transaction_TabPage.Size = New System.Drawing.Size(1086, 611)
        Me.Transaction_TabPage.TabIndex = 0
        Me.Transaction_TabPage.Text = "         Transaction"
        Me.Transaction_TabPage.UseVisualStyleBackColor = True
        '
        'Main_Json_Org_RT
        '
        Me.Main_Json_Org_RT.Location = New System.Drawing.Point(213, 299)
        Me.Main_Json_Org_RT.Name = "Main_Json_Org_RT"
        Me.Main_Json_Org_RT.Size = New System.Drawing.Size(119, 90)
        Me.Main_Json_Org_RT.TabIndex = 8
        Me.Main_Json_Org_RT.Text = ""
        Me.Main_Json_Org_RT.Visible = False
        '
        'Main_Json_RT
        '
        Me.Main_Json_RT.Location = New System.Drawing.Point(554, 311)
        Me.Main_Json_RT.Name = "Main_Json_RT"
        Me.Main_Json_RT.Size = New System.Drawing.Size(119, 89)
        Me.Main_Json_RT.TabIndex = 267
        Me.Main_Json_RT.Text = ""
        Me.Main_Json_RT.Visible = False
        '
        'Buyer_Details_GroupBox
        '
        Me.Buyer_Details_GroupBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Buyer_Details_GroupBox.Controls.Add(Me.Buyer_VC_Code)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.buy_place_of_supply)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.Label324)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.buy_email)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.buy_phone_number)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.buy_state_code)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.buy_pincode)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.buy_location)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.buy_address2)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.buy_address1)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.buy_trade_name)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.buy_legal_name)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.buy_gstin)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.Label314)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.Label315)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.Label316)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.Label317)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.Label318)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.Label319)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.Label320)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.Label321)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.Label322)
        Me.Buyer_Details_GroupBox.Controls.Add(Me.Label323)
        Me.Buyer_Details_GroupBox.Location = New System.Drawing.Point(488, 205)
        Me.Buyer_Details_GroupBox.Name = "Buyer_Details_GroupBox"
        Me.Buyer_Details_GroupBox.Size = New System.Drawing.Size(538, 283)
        Me.Buyer_Details_GroupBox.TabIndex = 13
        Me.Buyer_Details_GroupBox.TabStop = False
        Me.Buyer_Details_GroupBox.Text = "buyer_details "
        '
        'Buyer_VC_Code
        '
        Me.Buyer_VC_Code.AutoSize = True
        Me.Buyer_VC_Code.Location = New System.Drawing.Point(329, 20)
        Me.Buyer_VC_Code.Name = "Buyer_VC_Code"
        Me.Buyer_VC_Code.Size = New System.Drawing.Size(107, 16)
        Me.Buyer_VC_Code.TabIndex = 267
        Me.Buyer_VC_Code.Text = "Buyer_VC_Code"
        '
        'buy_place_of_supply
        '
        Me.buy_place_of_supply.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buy_place_of_supply.FormattingEnabled = True
        Me.buy_place_of_supply.Items.AddRange(New Object() {"28", "37", "35", "12", "18", "10", "04", "22", "26", "25", "07", "30", "24", "06", "02", "01", "20", "29", "32", "31", "23", "27", "14", "17", "15", "13", "21", "34", "03", "08", "11", "33", "36", "16", "09", "05", "19"})
        Me.buy_place_of_supply.Location = New System.Drawing.Point(246, 18)
        Me.buy_place_of_supply.Name = "buy_place_of_supply"
        Me.buy_place_of_supply.Size = New System.Drawing.Size(49, 23)
        Me.buy_place_of_supply.TabIndex = 266
        Me.buy_place_of_supply.TabStop = False
        Me.buy_place_of_supply.Text = "33"
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Location = New System.Drawing.Point(209, 22)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(35, 16)
        Me.Label324.TabIndex = 24
        Me.Label324.Text = "POS"
        '
        'buy_email
        '
        Me.buy_email.Location = New System.Drawing.Point(87, 235)
        Me.buy_email.MaxLength = 100
        Me.buy_email.Name = "buy_email"
        Me.buy_email.Size = New System.Drawing.Size(147, 22)
        Me.buy_email.TabIndex = 23
        '
        'buy_phone_number
        '
        Me.buy_phone_number.Location = New System.Drawing.Point(326, 235)
        Me.buy_phone_number.MaxLength = 12
        Me.buy_phone_number.Name = "buy_phone_number"
        Me.buy_phone_number.Size = New System.Drawing.Size(147, 22)
        Me.buy_phone_number.TabIndex = 22
        '
        'buy_state_code
        '
        Me.buy_state_code.Location = New System.Drawing.Point(87, 209)
        Me.buy_state_code.MaxLength = 50
        Me.buy_state_code.Name = "buy_state_code"
        Me.buy_state_code.Size = New System.Drawing.Size(147, 22)
        Me.buy_state_code.TabIndex = 21
        '
        'buy_pincode
        '
        Me.buy_pincode.Location = New System.Drawing.Point(299, 183)
        Me.buy_pincode.MaxLength = 6
        Me.buy_pincode.Name = "buy_pincode"
        Me.buy_pincode.Size = New System.Drawing.Size(70, 22)
        Me.buy_pincode.TabIndex = 20
        '
        'buy_trade_name
        '
        Me.buy_trade_name.Location = New System.Drawing.Point(87, 70)
        Me.buy_trade_name.MaxLength = 100
        Me.buy_trade_name.Name = "buy_trade_name"
        Me.buy_trade_name.Size = New System.Drawing.Size(376, 22)
        Me.buy_trade_name.TabIndex = 16
        '
        'buy_legal_name
        '
        Me.buy_legal_name.Location = New System.Drawing.Point(87, 45)
        Me.buy_legal_name.MaxLength = 100
        Me.buy_legal_name.Name = "buy_legal_name"
        Me.buy_legal_name.Size = New System.Drawing.Size(376, 22)
        Me.buy_legal_name.TabIndex = 15
        '
        'buy_gstin
        '
        Me.buy_gstin.Location = New System.Drawing.Point(56, 20)
        Me.buy_gstin.MaxLength = 15
        Me.buy_gstin.Name = "buy_gstin"
        Me.buy_gstin.Size = New System.Drawing.Size(147, 22)
        Me.buy_gstin.TabIndex = 14
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Location = New System.Drawing.Point(1, 237)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(40, 16)
        Me.Label314.TabIndex = 10
        Me.Label314.Text = "email"
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Location = New System.Drawing.Point(235, 237)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(97, 16)
        Me.Label315.TabIndex = 9
        Me.Label315.Text = "phone_number"
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Location = New System.Drawing.Point(1, 210)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(36, 16)
        Me.Label316.TabIndex = 8
        Me.Label316.Text = "state"
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Location = New System.Drawing.Point(250, 183)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(56, 16)
        Me.Label317.TabIndex = 7
        Me.Label317.Text = "pincode"
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Location = New System.Drawing.Point(1, 183)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(54, 16)
        Me.Label318.TabIndex = 6
        Me.Label318.Text = "location"
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Location = New System.Drawing.Point(1, 142)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(64, 16)
        Me.Label319.TabIndex = 5
        Me.Label319.Text = "address2"
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Location = New System.Drawing.Point(1, 97)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(64, 16)
        Me.Label320.TabIndex = 4
        Me.Label320.Text = "address1"
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Location = New System.Drawing.Point(1, 71)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(88, 16)
        Me.Label321.TabIndex = 3
        Me.Label321.Text = "Trade names"
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Location = New System.Drawing.Point(1, 47)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(81, 16)
        Me.Label322.TabIndex = 2
        Me.Label322.Text = "Legal Name"
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Location = New System.Drawing.Point(8, 21)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(48, 16)
        Me.Label323.TabIndex = 1
        Me.Label323.Text = "GSTIN"
        '
        'Seller_Details_GroupBox
        '
        Me.Seller_Details_GroupBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Seller_Details_GroupBox.Controls.Add(Me.seller_email)
        Me.Seller_Details_GroupBox.Controls.Add(Me.seller_phone_number)
        Me.Seller_Details_GroupBox.Controls.Add(Me.seller_state_code)
        Me.Seller_Details_GroupBox.Controls.Add(Me.seller_pincode)
        Me.Seller_Details_GroupBox.Controls.Add(Me.seller_location)
        Me.Seller_Details_GroupBox.Controls.Add(Me.seller_address2)
        Me.Seller_Details_GroupBox.Controls.Add(Me.seller_address1)
        Me.Seller_Details_GroupBox.Controls.Add(Me.seller_trade_name)
        Me.Seller_Details_GroupBox.Controls.Add(Me.seller_legal_name)
        Me.Seller_Details_GroupBox.Controls.Add(Me.seller_gstin)
        Me.Seller_Details_GroupBox.Controls.Add(Me.Label313)
        Me.Seller_Details_GroupBox.Controls.Add(Me.Label312)
        Me.Seller_Details_GroupBox.Controls.Add(Me.Label311)
        Me.Seller_Details_GroupBox.Controls.Add(Me.Label310)
        Me.Seller_Details_GroupBox.Controls.Add(Me.Label309)
        Me.Seller_Details_GroupBox.Controls.Add(Me.Label308)
        Me.Seller_Details_GroupBox.Controls.Add(Me.Label307)
        Me.Seller_Details_GroupBox.Controls.Add(Me.Label306)
        Me.Seller_Details_GroupBox.Controls.Add(Me.Label305)
        Me.Seller_Details_GroupBox.Controls.Add(Me.Label298)
        Me.Seller_Details_GroupBox.Location = New System.Drawing.Point(3, 205)
        Me.Seller_Details_GroupBox.Name = "Seller_Details_GroupBox"
        Me.Seller_Details_GroupBox.Size = New System.Drawing.Size(480, 278)
        Me.Seller_Details_GroupBox.TabIndex = 12
        Me.Seller_Details_GroupBox.TabStop = False
        Me.Seller_Details_GroupBox.Text = "seller_details "
        '
        'seller_email
        '
        Me.seller_email.Location = New System.Drawing.Point(87, 235)
        Me.seller_email.MaxLength = 100
        Me.seller_email.Name = "seller_email"
        Me.seller_email.Size = New System.Drawing.Size(147, 22)
        Me.seller_email.TabIndex = 23
        '
        'seller_phone_number
        '
        Me.seller_phone_number.Location = New System.Drawing.Point(326, 235)
        Me.seller_phone_number.MaxLength = 12
        Me.seller_phone_number.Name = "seller_phone_number"
        Me.seller_phone_number.Size = New System.Drawing.Size(147, 22)
        Me.seller_phone_number.TabIndex = 22
        '
        'seller_state_code
        '
        Me.seller_state_code.Location = New System.Drawing.Point(87, 209)
        Me.seller_state_code.MaxLength = 50
        Me.seller_state_code.Name = "seller_state_code"
        Me.seller_state_code.Size = New System.Drawing.Size(147, 22)
        Me.seller_state_code.TabIndex = 21
        '
        'seller_pincode
        '
        Me.seller_pincode.Location = New System.Drawing.Point(299, 183)
        Me.seller_pincode.MaxLength = 6
        Me.seller_pincode.Name = "seller_pincode"
        Me.seller_pincode.Size = New System.Drawing.Size(111, 22)
        Me.seller_pincode.TabIndex = 20
        '
        'seller_trade_name
        '
        Me.seller_trade_name.Location = New System.Drawing.Point(87, 70)
        Me.seller_trade_name.MaxLength = 100
        Me.seller_trade_name.Name = "seller_trade_name"
        Me.seller_trade_name.Size = New System.Drawing.Size(376, 22)
        Me.seller_trade_name.TabIndex = 16
        '
        'seller_legal_name
        '
        Me.seller_legal_name.Location = New System.Drawing.Point(87, 45)
        Me.seller_legal_name.MaxLength = 100
        Me.seller_legal_name.Name = "seller_legal_name"
        Me.seller_legal_name.Size = New System.Drawing.Size(376, 22)
        Me.seller_legal_name.TabIndex = 15
        '
        'seller_gstin
        '
        Me.seller_gstin.Location = New System.Drawing.Point(87, 20)
        Me.seller_gstin.MaxLength = 15
        Me.seller_gstin.Name = "seller_gstin"
        Me.seller_gstin.Size = New System.Drawing.Size(147, 22)
        Me.seller_gstin.TabIndex = 14
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Location = New System.Drawing.Point(1, 237)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(40, 16)
        Me.Label313.TabIndex = 10
        Me.Label313.Text = "email"
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Location = New System.Drawing.Point(235, 237)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(97, 16)
        Me.Label312.TabIndex = 9
        Me.Label312.Text = "phone_number"
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Location = New System.Drawing.Point(1, 210)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(36, 16)
        Me.Label311.TabIndex = 8
        Me.Label311.Text = "state"
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Location = New System.Drawing.Point(241, 183)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(56, 16)
        Me.Label310.TabIndex = 7
        Me.Label310.Text = "pincode"
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Location = New System.Drawing.Point(1, 183)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(54, 16)
        Me.Label309.TabIndex = 6
        Me.Label309.Text = "location"
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Location = New System.Drawing.Point(1, 142)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(64, 16)
        Me.Label308.TabIndex = 5
        Me.Label308.Text = "address2"
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Location = New System.Drawing.Point(1, 97)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(64, 16)
        Me.Label307.TabIndex = 4
        Me.Label307.Text = "address1"
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Location = New System.Drawing.Point(1, 71)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(88, 16)
        Me.Label306.TabIndex = 3
        Me.Label306.Text = "Trade names"
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Location = New System.Drawing.Point(1, 47)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(81, 16)
        Me.Label305.TabIndex = 2
        Me.Label305.Text = "Legal Name"
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Location = New System.Drawing.Point(8, 21)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(48, 16)
        Me.Label298.TabIndex = 1
        Me.Label298.Text = "GSTIN"
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.Linen
        Me.GroupBox21.Controls.Add(Me.Td_user_gstin)
        Me.GroupBox21.Controls.Add(Me.Label304)
        Me.GroupBox21.Controls.Add(Me.Td_document_number)
        Me.GroupBox21.Controls.Add(Me.Label413)
        Me.GroupBox21.Controls.Add(Me.Td_document_date)
        Me.GroupBox21.Controls.Add(Me.Label303)
        Me.GroupBox21.Controls.Add(Me.Td_document_type)
        Me.GroupBox21.Controls.Add(Me.Label302)
        Me.GroupBox21.Location = New System.Drawing.Point(449, 3)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(320, 195)
        Me.GroupBox21.TabIndex = 11
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Document_details "
        '
        'Td_user_gstin
        '
        Me.Td_user_gstin.Location = New System.Drawing.Point(116, 112)
        Me.Td_user_gstin.MaxLength = 16
        Me.Td_user_gstin.Name = "Td_user_gstin"
        Me.Td_user_gstin.Size = New System.Drawing.Size(167, 22)
        Me.Td_user_gstin.TabIndex = 19
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Location = New System.Drawing.Point(6, 114)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(118, 16)
        Me.Label304.TabIndex = 18
        Me.Label304.Text = "GSTIN of API User"
        '
        'Td_document_number
        '
        Me.Td_document_number.Location = New System.Drawing.Point(118, 49)
        Me.Td_document_number.MaxLength = 16
        Me.Td_document_number.Name = "Td_document_number"
        Me.Td_document_number.Size = New System.Drawing.Size(167, 22)
        Me.Td_document_number.TabIndex = 17
        '
        'Label413
        '
        Me.Label413.AutoSize = True
        Me.Label413.Location = New System.Drawing.Point(8, 51)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(89, 16)
        Me.Label413.TabIndex = 16
        Me.Label413.Text = "Document No"
        '
        'Td_document_date
        '
        Me.Td_document_date.Location = New System.Drawing.Point(116, 79)
        Me.Td_document_date.MaxLength = 16
        Me.Td_document_date.Name = "Td_document_date"
        Me.Td_document_date.Size = New System.Drawing.Size(167, 22)
        Me.Td_document_date.TabIndex = 13
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Location = New System.Drawing.Point(6, 81)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(100, 16)
        Me.Label303.TabIndex = 12
        Me.Label303.Text = "Document Date"
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Location = New System.Drawing.Point(5, 22)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(103, 16)
        Me.Label302.TabIndex = 10
        Me.Label302.Text = "Document Type"
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox20.Controls.Add(Me.DoubleQuote_LB)
        Me.GroupBox20.Controls.Add(Me.Label294)
        Me.GroupBox20.Controls.Add(Me.Td_supply_type)
        Me.GroupBox20.Controls.Add(Me.Label295)
        Me.GroupBox20.Controls.Add(Me.Td_ecommerce_gstin)
        Me.GroupBox20.Controls.Add(Me.Td_charge_type)
        Me.GroupBox20.Controls.Add(Me.Label297)
        Me.GroupBox20.Controls.Add(Me.Label296)
        Me.GroupBox20.Controls.Add(Me.Td_Igst_on_intra)
        Me.GroupBox20.Location = New System.Drawing.Point(4, 7)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(383, 191)
        Me.GroupBox20.TabIndex = 10
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Transaction_details "
        '
        'DoubleQuote_LB
        '
        Me.DoubleQuote_LB.AutoSize = True
        Me.DoubleQuote_LB.Location = New System.Drawing.Point(273, 82)
        Me.DoubleQuote_LB.Name = "DoubleQuote_LB"
        Me.DoubleQuote_LB.Size = New System.Drawing.Size(12, 16)
        Me.DoubleQuote_LB.TabIndex = 8
        Me.DoubleQuote_LB.Text = """"
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Location = New System.Drawing.Point(6, 22)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(84, 16)
        Me.Label294.TabIndex = 0
        Me.Label294.Text = "Supply Type"
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Location = New System.Drawing.Point(7, 52)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(86, 16)
        Me.Label295.TabIndex = 2
        Me.Label295.Text = "Charge Type"
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Location = New System.Drawing.Point(5, 111)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(124, 16)
        Me.Label297.TabIndex = 6
        Me.Label297.Text = "Ecommerce GSTIN"
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Location = New System.Drawing.Point(7, 81)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(110, 16)
        Me.Label296.TabIndex = 4
        Me.Label296.Text = "IGST_ON-INTRA"
        '
        'TabPage43
        '
        Me.TabPage43.Controls.Add(Me.Despatch_GroupBox)
        Me.TabPage43.Controls.Add(Me.Ship_Details_GroupBox)
        Me.TabPage43.Location = New System.Drawing.Point(4, 28)
        Me.TabPage43.Name = "TabPage43"
        Me.TabPage43.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage43.Size = New System.Drawing.Size(1086, 611)
        Me.TabPage43.TabIndex = 1
        Me.TabPage43.Text = "Despatch / Ship"
        Me.TabPage43.UseVisualStyleBackColor = True
        '
        'Despatch_GroupBox
        '
        Me.Despatch_GroupBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Despatch_GroupBox.Controls.Add(Me.Despatch_VC_Code)
        Me.Despatch_GroupBox.Controls.Add(Me.ComboBox4)
        Me.Despatch_GroupBox.Controls.Add(Me.Label416)
        Me.Despatch_GroupBox.Controls.Add(Me.TextBox39)
        Me.Despatch_GroupBox.Controls.Add(Me.TextBox40)
        Me.Despatch_GroupBox.Controls.Add(Me.dispatch_state_code)
        Me.Despatch_GroupBox.Controls.Add(Me.dispatch_pincode)
        Me.Despatch_GroupBox.Controls.Add(Me.dispatch_location)
        Me.Despatch_GroupBox.Controls.Add(Me.dispatch_address2)
        Me.Despatch_GroupBox.Controls.Add(Me.dispatch_address1)
        Me.Despatch_GroupBox.Controls.Add(Me.TextBox46)
        Me.Despatch_GroupBox.Controls.Add(Me.dispatch_company_name)
        Me.Despatch_GroupBox.Controls.Add(Me.TextBox48)
        Me.Despatch_GroupBox.Controls.Add(Me.Label336)
        Me.Despatch_GroupBox.Controls.Add(Me.Label337)
        Me.Despatch_GroupBox.Controls.Add(Me.Label338)
        Me.Despatch_GroupBox.Controls.Add(Me.Label339)
        Me.Despatch_GroupBox.Controls.Add(Me.Label340)
        Me.Despatch_GroupBox.Controls.Add(Me.Label341)
        Me.Despatch_GroupBox.Controls.Add(Me.Label342)
        Me.Despatch_GroupBox.Controls.Add(Me.Label343)
        Me.Despatch_GroupBox.Controls.Add(Me.Label344)
        Me.Despatch_GroupBox.Controls.Add(Me.Label345)
        Me.Despatch_GroupBox.Location = New System.Drawing.Point(3, 5)
        Me.Despatch_GroupBox.Name = "Despatch_GroupBox"
        Me.Despatch_GroupBox.Size = New System.Drawing.Size(406, 325)
        Me.Despatch_GroupBox.TabIndex = 15
        Me.Despatch_GroupBox.TabStop = False
        Me.Despatch_GroupBox.Text = "Dispatch_Details"
        '
        'Despatch_VC_Code
        '
        Me.Despatch_VC_Code.AutoSize = True
        Me.Despatch_VC_Code.Location = New System.Drawing.Point(230, 43)
        Me.Despatch_VC_Code.Name = "Despatch_VC_Code"
        Me.Despatch_VC_Code.Size = New System.Drawing.Size(130, 16)
        Me.Despatch_VC_Code.TabIndex = 270
        Me.Despatch_VC_Code.Text = "Despatch_VC_Code"
        '
        'ComboBox4
        '
        Me.ComboBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"28", "37", "35", "12", "18", "10", "04", "22", "26", "25", "07", "30", "24", "06", "02", "01", "20", "29", "32", "31", "23", "27", "14", "17", "15", "13", "21", "34", "03", "08", "11", "33", "36", "16", "09", "05", "19"})
        Me.ComboBox4.Location = New System.Drawing.Point(257, 17)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(49, 23)
        Me.ComboBox4.TabIndex = 269
        Me.ComboBox4.TabStop = False
        Me.ComboBox4.Text = "33"
        '
        'Label416
        '
        Me.Label416.AutoSize = True
        Me.Label416.Location = New System.Drawing.Point(220, 21)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(35, 16)
        Me.Label416.TabIndex = 268
        Me.Label416.Text = "POS"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(98, 295)
        Me.TextBox39.MaxLength = 100
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(147, 22)
        Me.TextBox39.TabIndex = 23
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(98, 270)
        Me.TextBox40.MaxLength = 12
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(147, 22)
        Me.TextBox40.TabIndex = 22
        '
        'dispatch_state_code
        '
        Me.dispatch_state_code.Location = New System.Drawing.Point(99, 246)
        Me.dispatch_state_code.MaxLength = 50
        Me.dispatch_state_code.Name = "dispatch_state_code"
        Me.dispatch_state_code.Size = New System.Drawing.Size(147, 22)
        Me.dispatch_state_code.TabIndex = 21
        '
        'dispatch_pincode
        '
        Me.dispatch_pincode.Location = New System.Drawing.Point(98, 222)
        Me.dispatch_pincode.MaxLength = 6
        Me.dispatch_pincode.Name = "dispatch_pincode"
        Me.dispatch_pincode.Size = New System.Drawing.Size(147, 22)
        Me.dispatch_pincode.TabIndex = 20
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(5, 58)
        Me.TextBox46.MaxLength = 100
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(301, 22)
        Me.TextBox46.TabIndex = 16
        '
        'dispatch_company_name
        '
        Me.dispatch_company_name.Location = New System.Drawing.Point(7, 99)
        Me.dispatch_company_name.MaxLength = 100
        Me.dispatch_company_name.Name = "dispatch_company_name"
        Me.dispatch_company_name.Size = New System.Drawing.Size(301, 22)
        Me.dispatch_company_name.TabIndex = 15
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(56, 18)
        Me.TextBox48.MaxLength = 15
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(147, 22)
        Me.TextBox48.TabIndex = 14
        '
        'Label336
        '
        Me.Label336.AutoSize = True
        Me.Label336.Location = New System.Drawing.Point(4, 300)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(40, 16)
        Me.Label336.TabIndex = 10
        Me.Label336.Text = "email"
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.Location = New System.Drawing.Point(0, 266)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(97, 16)
        Me.Label337.TabIndex = 9
        Me.Label337.Text = "phone_number"
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.Label338.Location = New System.Drawing.Point(1, 247)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(36, 16)
        Me.Label338.TabIndex = 8
        Me.Label338.Text = "state"
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Location = New System.Drawing.Point(3, 222)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(56, 16)
        Me.Label339.TabIndex = 7
        Me.Label339.Text = "pincode"
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.Location = New System.Drawing.Point(1, 195)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(54, 16)
        Me.Label340.TabIndex = 6
        Me.Label340.Text = "location"
        '
        'Label341
        '
        Me.Label341.AutoSize = True
        Me.Label341.Location = New System.Drawing.Point(6, 158)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(64, 16)
        Me.Label341.TabIndex = 5
        Me.Label341.Text = "address2"
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.Location = New System.Drawing.Point(6, 123)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(64, 16)
        Me.Label342.TabIndex = 4
        Me.Label342.Text = "address1"
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.Location = New System.Drawing.Point(1, 83)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(88, 16)
        Me.Label343.TabIndex = 3
        Me.Label343.Text = "Trade names"
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.Location = New System.Drawing.Point(1, 41)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(81, 16)
        Me.Label344.TabIndex = 2
        Me.Label344.Text = "Legal Name"
        '
        'Label345
        '
        Me.Label345.AutoSize = True
        Me.Label345.Location = New System.Drawing.Point(8, 19)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(48, 16)
        Me.Label345.TabIndex = 1
        Me.Label345.Text = "GSTIN"
        '
        'Ship_Details_GroupBox
        '
        Me.Ship_Details_GroupBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ship_Details_GroupBox.Controls.Add(Me.Ship_VC_Code)
        Me.Ship_Details_GroupBox.Controls.Add(Me.ComboBox9)
        Me.Ship_Details_GroupBox.Controls.Add(Me.Label325)
        Me.Ship_Details_GroupBox.Controls.Add(Me.TextBox29)
        Me.Ship_Details_GroupBox.Controls.Add(Me.TextBox30)
        Me.Ship_Details_GroupBox.Controls.Add(Me.ship_state_code_2)
        Me.Ship_Details_GroupBox.Controls.Add(Me.ship_pincode)
        Me.Ship_Details_GroupBox.Controls.Add(Me.ship_location)
        Me.Ship_Details_GroupBox.Controls.Add(Me.ship_address2)
        Me.Ship_Details_GroupBox.Controls.Add(Me.ship_address1)
        Me.Ship_Details_GroupBox.Controls.Add(Me.ship_trade_name)
        Me.Ship_Details_GroupBox.Controls.Add(Me.ship_legal_name)
        Me.Ship_Details_GroupBox.Controls.Add(Me.ship_gstin)
        Me.Ship_Details_GroupBox.Controls.Add(Me.Label326)
        Me.Ship_Details_GroupBox.Controls.Add(Me.Label327)
        Me.Ship_Details_GroupBox.Controls.Add(Me.Label328)
        Me.Ship_Details_GroupBox.Controls.Add(Me.Label329)
        Me.Ship_Details_GroupBox.Controls.Add(Me.Label330)
        Me.Ship_Details_GroupBox.Controls.Add(Me.Label331)
        Me.Ship_Details_GroupBox.Controls.Add(Me.Label332)
        Me.Ship_Details_GroupBox.Controls.Add(Me.Label333)
        Me.Ship_Details_GroupBox.Controls.Add(Me.Label334)
        Me.Ship_Details_GroupBox.Controls.Add(Me.Label335)
        Me.Ship_Details_GroupBox.Location = New System.Drawing.Point(411, 6)
        Me.Ship_Details_GroupBox.Name = "Ship_Details_GroupBox"
        Me.Ship_Details_GroupBox.Size = New System.Drawing.Size(418, 325)
        Me.Ship_Details_GroupBox.TabIndex = 14
        Me.Ship_Details_GroupBox.TabStop = False
        Me.Ship_Details_GroupBox.Text = "Ship_Details "
        '
        'Ship_VC_Code
        '
        Me.Ship_VC_Code.AutoSize = True
        Me.Ship_VC_Code.Location = New System.Drawing.Point(232, 44)
        Me.Ship_VC_Code.Name = "Ship_VC_Code"
        Me.Ship_VC_Code.Size = New System.Drawing.Size(99, 16)
        Me.Ship_VC_Code.TabIndex = 271
        Me.Ship_VC_Code.Text = "Ship_VC_Code"
        '
        'ComboBox9
        '
        Me.ComboBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"28", "37", "35", "12", "18", "10", "04", "22", "26", "25", "07", "30", "24", "06", "02", "01", "20", "29", "32", "31", "23", "27", "14", "17", "15", "13", "21", "34", "03", "08", "11", "33", "36", "16", "09", "05", "19"})
        Me.ComboBox9.Location = New System.Drawing.Point(246, 18)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(49, 23)
        Me.ComboBox9.TabIndex = 266
        Me.ComboBox9.TabStop = False
        Me.ComboBox9.Text = "33"
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Location = New System.Drawing.Point(209, 22)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(35, 16)
        Me.Label325.TabIndex = 24
        Me.Label325.Text = "POS"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(98, 295)
        Me.TextBox29.MaxLength = 100
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(147, 22)
        Me.TextBox29.TabIndex = 23
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(98, 270)
        Me.TextBox30.MaxLength = 12
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(147, 22)
        Me.TextBox30.TabIndex = 22
        '
        'ship_state_code_2
        '
        Me.ship_state_code_2.Location = New System.Drawing.Point(99, 246)
        Me.ship_state_code_2.MaxLength = 50
        Me.ship_state_code_2.Name = "ship_state_code_2"
        Me.ship_state_code_2.Size = New System.Drawing.Size(147, 22)
        Me.ship_state_code_2.TabIndex = 21
        '
        'ship_pincode
        '
        Me.ship_pincode.Location = New System.Drawing.Point(98, 222)
        Me.ship_pincode.MaxLength = 6
        Me.ship_pincode.Name = "ship_pincode"
        Me.ship_pincode.Size = New System.Drawing.Size(147, 22)
        Me.ship_pincode.TabIndex = 20
        '
        'ship_trade_name
        '
        Me.ship_trade_name.Location = New System.Drawing.Point(3, 100)
        Me.ship_trade_name.MaxLength = 100
        Me.ship_trade_name.Name = "ship_trade_name"
        Me.ship_trade_name.Size = New System.Drawing.Size(301, 22)
        Me.ship_trade_name.TabIndex = 16
        '
        'ship_legal_name
        '
        Me.ship_legal_name.Location = New System.Drawing.Point(4, 61)
        Me.ship_legal_name.MaxLength = 100
        Me.ship_legal_name.Name = "ship_legal_name"
        Me.ship_legal_name.Size = New System.Drawing.Size(301, 22)
        Me.ship_legal_name.TabIndex = 15
        '
        'ship_gstin
        '
        Me.ship_gstin.Location = New System.Drawing.Point(56, 20)
        Me.ship_gstin.MaxLength = 15
        Me.ship_gstin.Name = "ship_gstin"
        Me.ship_gstin.Size = New System.Drawing.Size(147, 22)
        Me.ship_gstin.TabIndex = 14
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Location = New System.Drawing.Point(4, 300)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(40, 16)
        Me.Label326.TabIndex = 10
        Me.Label326.Text = "email"
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Location = New System.Drawing.Point(0, 266)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(97, 16)
        Me.Label327.TabIndex = 9
        Me.Label327.Text = "phone_number"
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Location = New System.Drawing.Point(1, 247)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(36, 16)
        Me.Label328.TabIndex = 8
        Me.Label328.Text = "state"
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Location = New System.Drawing.Point(3, 222)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(56, 16)
        Me.Label329.TabIndex = 7
        Me.Label329.Text = "pincode"
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Location = New System.Drawing.Point(1, 195)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(54, 16)
        Me.Label330.TabIndex = 6
        Me.Label330.Text = "location"
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.Location = New System.Drawing.Point(6, 158)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(64, 16)
        Me.Label331.TabIndex = 5
        Me.Label331.Text = "address2"
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Location = New System.Drawing.Point(6, 123)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(64, 16)
        Me.Label332.TabIndex = 4
        Me.Label332.Text = "address1"
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Location = New System.Drawing.Point(1, 83)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(88, 16)
        Me.Label333.TabIndex = 3
        Me.Label333.Text = "Trade names"
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.Location = New System.Drawing.Point(1, 41)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(81, 16)
        Me.Label334.TabIndex = 2
        Me.Label334.Text = "Legal Name"
        '
        'Label335
        '
        Me.Label335.AutoSize = True
        Me.Label335.Location = New System.Drawing.Point(8, 21)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(48, 16)
        Me.Label335.TabIndex = 1
        Me.Label335.Text = "GSTIN"
        '
        'TabPage33
        '
        Me.TabPage33.Controls.Add(Me.Document_Period_Details_GroupBox)
        Me.TabPage33.Controls.Add(Me.GroupBox29)
        Me.TabPage33.Controls.Add(Me.Payment_Details_GroupBox)
        Me.TabPage33.Location = New System.Drawing.Point(4, 28)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage33.Size = New System.Drawing.Size(1086, 611)
        Me.TabPage33.TabIndex = 2
        Me.TabPage33.Text = "Pay / Ref / Period"
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'Document_Period_Details_GroupBox
        '
        Me.Document_Period_Details_GroupBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Document_Period_Details_GroupBox.Controls.Add(Me.document_period_invoice_remarks)
        Me.Document_Period_Details_GroupBox.Controls.Add(Me.Label370)
        Me.Document_Period_Details_GroupBox.Controls.Add(Me.document_period_invoice_reference_number)
        Me.Document_Period_Details_GroupBox.Controls.Add(Me.Label369)
        Me.Document_Period_Details_GroupBox.Controls.Add(Me.document_period_invoice_period_end_date)
        Me.Document_Period_Details_GroupBox.Controls.Add(Me.Label368)
        Me.Document_Period_Details_GroupBox.Controls.Add(Me.document_period_invoice_period_start_date)
        Me.Document_Period_Details_GroupBox.Controls.Add(Me.Label367)
        Me.Document_Period_Details_GroupBox.Location = New System.Drawing.Point(107, 343)
        Me.Document_Period_Details_GroupBox.Name = "Document_Period_Details_GroupBox"
        Me.Document_Period_Details_GroupBox.Size = New System.Drawing.Size(504, 136)
        Me.Document_Period_Details_GroupBox.TabIndex = 3
        Me.Document_Period_Details_GroupBox.TabStop = False
        Me.Document_Period_Details_GroupBox.Text = "Document_Period_Details"
        '
        'document_period_invoice_remarks
        '
        Me.document_period_invoice_remarks.Location = New System.Drawing.Point(179, 106)
        Me.document_period_invoice_remarks.MaxLength = 100
        Me.document_period_invoice_remarks.Name = "document_period_invoice_remarks"
        Me.document_period_invoice_remarks.Size = New System.Drawing.Size(203, 22)
        Me.document_period_invoice_remarks.TabIndex = 22
        '
        'Label370
        '
        Me.Label370.AutoSize = True
        Me.Label370.Location = New System.Drawing.Point(70, 106)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(101, 16)
        Me.Label370.TabIndex = 21
        Me.Label370.Text = "Remarks / Note"
        '
        'document_period_invoice_reference_number
        '
        Me.document_period_invoice_reference_number.Location = New System.Drawing.Point(179, 76)
        Me.document_period_invoice_reference_number.MaxLength = 20
        Me.document_period_invoice_reference_number.Name = "document_period_invoice_reference_number"
        Me.document_period_invoice_reference_number.Size = New System.Drawing.Size(203, 22)
        Me.document_period_invoice_reference_number.TabIndex = 20
        '
        'Label369
        '
        Me.Label369.AutoSize = True
        Me.Label369.Location = New System.Drawing.Point(9, 77)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(167, 16)
        Me.Label369.TabIndex = 19
        Me.Label369.Text = "Invoice Reference Number"
        '
        'document_period_invoice_period_end_date
        '
        Me.document_period_invoice_period_end_date.Location = New System.Drawing.Point(180, 47)
        Me.document_period_invoice_period_end_date.Name = "document_period_invoice_period_end_date"
        Me.document_period_invoice_period_end_date.Size = New System.Drawing.Size(144, 22)
        Me.document_period_invoice_period_end_date.TabIndex = 18
        '
        'Label368
        '
        Me.Label368.AutoSize = True
        Me.Label368.Location = New System.Drawing.Point(22, 49)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(152, 16)
        Me.Label368.TabIndex = 17
        Me.Label368.Text = "Invoice Period End Date"
        '
        'document_period_invoice_period_start_date
        '
        Me.document_period_invoice_period_start_date.Location = New System.Drawing.Point(180, 20)
        Me.document_period_invoice_period_start_date.Name = "document_period_invoice_period_start_date"
        Me.document_period_invoice_period_start_date.Size = New System.Drawing.Size(137, 22)
        Me.document_period_invoice_period_start_date.TabIndex = 16
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Location = New System.Drawing.Point(19, 20)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(155, 16)
        Me.Label367.TabIndex = 15
        Me.Label367.Text = "Invoice Period Start Date"
        '
        'GroupBox29
        '
        Me.GroupBox29.BackColor = System.Drawing.Color.Yellow
        Me.GroupBox29.Controls.Add(Me.reference_other_reference)
        Me.GroupBox29.Controls.Add(Me.Label366)
        Me.GroupBox29.Location = New System.Drawing.Point(6, 289)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(508, 52)
        Me.GroupBox29.TabIndex = 2
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "reference_details"
        '
        'reference_other_reference
        '
        Me.reference_other_reference.Location = New System.Drawing.Point(124, 20)
        Me.reference_other_reference.MaxLength = 20
        Me.reference_other_reference.Name = "reference_other_reference"
        Me.reference_other_reference.Size = New System.Drawing.Size(364, 22)
        Me.reference_other_reference.TabIndex = 16
        '
        'Label366
        '
        Me.Label366.AutoSize = True
        Me.Label366.Location = New System.Drawing.Point(3, 23)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(123, 16)
        Me.Label366.TabIndex = 15
        Me.Label366.Text = "Any other reference"
        '
        'Payment_Details_GroupBox
        '
        Me.Payment_Details_GroupBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Payment_Details_GroupBox.Controls.Add(Me.Label357)
        Me.Payment_Details_GroupBox.Controls.Add(Me.payment_direct_debit)
        Me.Payment_Details_GroupBox.Controls.Add(Me.payment_payment_term)
        Me.Payment_Details_GroupBox.Controls.Add(Me.Label364)
        Me.Payment_Details_GroupBox.Controls.Add(Me.payment_payment_instruction)
        Me.Payment_Details_GroupBox.Controls.Add(Me.Label363)
        Me.Payment_Details_GroupBox.Controls.Add(Me.payment_payment_mode)
        Me.Payment_Details_GroupBox.Controls.Add(Me.Label362)
        Me.Payment_Details_GroupBox.Controls.Add(Me.payment_outstanding_amount)
        Me.Payment_Details_GroupBox.Controls.Add(Me.Label361)
        Me.Payment_Details_GroupBox.Controls.Add(Me.payment_payee_name)
        Me.Payment_Details_GroupBox.Controls.Add(Me.Label359)
        Me.Payment_Details_GroupBox.Controls.Add(Me.payment_branch_or_ifsc)
        Me.Payment_Details_GroupBox.Controls.Add(Me.Label360)
        Me.Payment_Details_GroupBox.Controls.Add(Me.payment_credit_transfer)
        Me.Payment_Details_GroupBox.Controls.Add(Me.Label358)
        Me.Payment_Details_GroupBox.Controls.Add(Me.payment_credit_days)
        Me.Payment_Details_GroupBox.Controls.Add(Me.Label356)
        Me.Payment_Details_GroupBox.Controls.Add(Me.payment_paid_balance_amount)
        Me.Payment_Details_GroupBox.Controls.Add(Me.Label355)
        Me.Payment_Details_GroupBox.Controls.Add(Me.payment_bank_account_number)
        Me.Payment_Details_GroupBox.Controls.Add(Me.Label354)
        Me.Payment_Details_GroupBox.Font = New System.Drawing.Font("Bookman Old Style", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Payment_Details_GroupBox.Location = New System.Drawing.Point(5, 27)
        Me.Payment_Details_GroupBox.Name = "Payment_Details_GroupBox"
        Me.Payment_Details_GroupBox.Size = New System.Drawing.Size(661, 256)
        Me.Payment_Details_GroupBox.TabIndex = 1
        Me.Payment_Details_GroupBox.TabStop = False
        Me.Payment_Details_GroupBox.Text = "Payment_Details"
        '
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.Location = New System.Drawing.Point(7, 90)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(88, 18)
        Me.Label357.TabIndex = 5
        Me.Label357.Text = "Direct Debit"
        '
        'payment_direct_debit
        '
        Me.payment_direct_debit.Location = New System.Drawing.Point(115, 86)
        Me.payment_direct_debit.Name = "payment_direct_debit"
        Me.payment_direct_debit.Size = New System.Drawing.Size(203, 23)
        Me.payment_direct_debit.TabIndex = 6
        '
        'payment_payment_term
        '
        Me.payment_payment_term.Location = New System.Drawing.Point(154, 222)
        Me.payment_payment_term.Name = "payment_payment_term"
        Me.payment_payment_term.Size = New System.Drawing.Size(203, 23)
        Me.payment_payment_term.TabIndex = 18
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Location = New System.Drawing.Point(7, 225)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(128, 18)
        Me.Label364.TabIndex = 17
        Me.Label364.Text = "Terms of Payment"
        '
        'payment_payment_instruction
        '
        Me.payment_payment_instruction.Location = New System.Drawing.Point(154, 191)
        Me.payment_payment_instruction.Name = "payment_payment_instruction"
        Me.payment_payment_instruction.Size = New System.Drawing.Size(203, 23)
        Me.payment_payment_instruction.TabIndex = 16
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Location = New System.Drawing.Point(7, 193)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(144, 18)
        Me.Label363.TabIndex = 15
        Me.Label363.Text = "Payment Instruction"
        '
        'payment_payment_mode
        '
        Me.payment_payment_mode.FormattingEnabled = True
        Me.payment_payment_mode.Items.AddRange(New Object() {"Cash", "Credit", "Direct Transfer"})
        Me.payment_payment_mode.Location = New System.Drawing.Point(450, 81)
        Me.payment_payment_mode.Name = "payment_payment_mode"
    End Sub

End Class
