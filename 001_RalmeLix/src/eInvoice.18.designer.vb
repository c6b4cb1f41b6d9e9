Partial Class eInvoice
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eInvoice))
        Me.DC_EwayBill_Show_Panel_Close_LB.AutoSize = True
        Me.DC_EwayBill_Show_Panel_Close_LB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DC_EwayBill_Show_Panel_Close_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DC_EwayBill_Show_Panel_Close_LB.ForeColor = System.Drawing.Color.Red
        Me.DC_EwayBill_Show_Panel_Close_LB.Location = New System.Drawing.Point(414, 2)
        Me.DC_EwayBill_Show_Panel_Close_LB.Name = "DC_EwayBill_Show_Panel_Close_LB"
        Me.DC_EwayBill_Show_Panel_Close_LB.Size = New System.Drawing.Size(17, 17)
        Me.DC_EwayBill_Show_Panel_Close_LB.TabIndex = 469
        Me.DC_EwayBill_Show_Panel_Close_LB.Text = "X"
        '
        'EwayBill_Setup_DG
        '
        Me.EwayBill_Setup_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EwayBill_Setup_DG.Location = New System.Drawing.Point(177, 319)
        Me.EwayBill_Setup_DG.Name = "EwayBill_Setup_DG"
        Me.EwayBill_Setup_DG.Size = New System.Drawing.Size(49, 39)
        Me.EwayBill_Setup_DG.TabIndex = 427
        '
        'Save_Default_EwayBill_Setup_Btn
        '
        Me.Save_Default_EwayBill_Setup_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_Default_EwayBill_Setup_Btn.Location = New System.Drawing.Point(307, 42)
        Me.Save_Default_EwayBill_Setup_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Save_Default_EwayBill_Setup_Btn.Name = "Save_Default_EwayBill_Setup_Btn"
        Me.Save_Default_EwayBill_Setup_Btn.Size = New System.Drawing.Size(118, 32)
        Me.Save_Default_EwayBill_Setup_Btn.TabIndex = 405
        Me.Save_Default_EwayBill_Setup_Btn.Tag = "New"
        Me.Save_Default_EwayBill_Setup_Btn.Text = "Save Default"
        Me.Save_Default_EwayBill_Setup_Btn.UseVisualStyleBackColor = True
        '
        'Label418
        '
        Me.Label418.AutoSize = True
        Me.Label418.Location = New System.Drawing.Point(5, 15)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(61, 15)
        Me.Label418.TabIndex = 312
        Me.Label418.Text = "UserGstin"
        '
        'EW_userGstin
        '
        Me.EW_userGstin.FormattingEnabled = True
        Me.EW_userGstin.Location = New System.Drawing.Point(93, 11)
        Me.EW_userGstin.Name = "EW_userGstin"
        Me.EW_userGstin.Size = New System.Drawing.Size(224, 23)
        Me.EW_userGstin.TabIndex = 313
        '
        'EW_generate_status
        '
        Me.EW_generate_status.Location = New System.Drawing.Point(116, 40)
        Me.EW_generate_status.Name = "EW_generate_status"
        Me.EW_generate_status.Size = New System.Drawing.Size(100, 21)
        Me.EW_generate_status.TabIndex = 364
        Me.EW_generate_status.Text = "1"
        '
        'GenerateBtoB_btn
        '
        Me.GenerateBtoB_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenerateBtoB_btn.Location = New System.Drawing.Point(307, 80)
        Me.GenerateBtoB_btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GenerateBtoB_btn.Name = "GenerateBtoB_btn"
        Me.GenerateBtoB_btn.Size = New System.Drawing.Size(118, 32)
        Me.GenerateBtoB_btn.TabIndex = 399
        Me.GenerateBtoB_btn.Tag = "New"
        Me.GenerateBtoB_btn.Text = "Generate BtoB"
        Me.GenerateBtoB_btn.UseVisualStyleBackColor = True
        '
        'Get_Eway_Bill_Details_RT
        '
        Me.Get_Eway_Bill_Details_RT.Location = New System.Drawing.Point(233, 316)
        Me.Get_Eway_Bill_Details_RT.Name = "Get_Eway_Bill_Details_RT"
        Me.Get_Eway_Bill_Details_RT.Size = New System.Drawing.Size(192, 105)
        Me.Get_Eway_Bill_Details_RT.TabIndex = 400
        Me.Get_Eway_Bill_Details_RT.Text = resources.GetString("Get_Eway_Bill_Details_RT.Text")
        '
        'Label442
        '
        Me.Label442.AutoSize = True
        Me.Label442.Location = New System.Drawing.Point(7, 44)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(97, 15)
        Me.Label442.TabIndex = 363
        Me.Label442.Text = "Generate_status"
        '
        'Label445
        '
        Me.Label445.AutoSize = True
        Me.Label445.Location = New System.Drawing.Point(7, 79)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(88, 15)
        Me.Label445.TabIndex = 369
        Me.Label445.Text = "Location_code"
        '
        'Label446
        '
        Me.Label446.AutoSize = True
        Me.Label446.Location = New System.Drawing.Point(6, 115)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(98, 15)
        Me.Label446.TabIndex = 371
        Me.Label446.Text = "Eway_bill_status"
        '
        'Label447
        '
        Me.Label447.AutoSize = True
        Me.Label447.Location = New System.Drawing.Point(6, 161)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(62, 15)
        Me.Label447.TabIndex = 373
        Me.Label447.Text = "Auto_print"
        '
        'Label444
        '
        Me.Label444.AutoSize = True
        Me.Label444.Location = New System.Drawing.Point(7, 195)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(54, 15)
        Me.Label444.TabIndex = 367
        Me.Label444.Text = "User_ref"
        '
        'Label448
        '
        Me.Label448.AutoSize = True
        Me.Label448.Location = New System.Drawing.Point(6, 231)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(39, 15)
        Me.Label448.TabIndex = 375
        Me.Label448.Text = "Email"
        '
        'Label443
        '
        Me.Label443.AutoSize = True
        Me.Label443.Location = New System.Drawing.Point(3, 270)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(77, 15)
        Me.Label443.TabIndex = 365
        Me.Label443.Text = "Data_source"
        '
        'EW_data_source
        '
        Me.EW_data_source.Location = New System.Drawing.Point(91, 267)
        Me.EW_data_source.Name = "EW_data_source"
        Me.EW_data_source.Size = New System.Drawing.Size(213, 21)
        Me.EW_data_source.TabIndex = 366
        Me.EW_data_source.Text = "erp"
        '
        'EW_SinglePagePrint_CB
        '
        Me.EW_SinglePagePrint_CB.AutoSize = True
        Me.EW_SinglePagePrint_CB.Location = New System.Drawing.Point(943, 44)
        Me.EW_SinglePagePrint_CB.Name = "EW_SinglePagePrint_CB"
        Me.EW_SinglePagePrint_CB.Size = New System.Drawing.Size(121, 19)
        Me.EW_SinglePagePrint_CB.TabIndex = 436
        Me.EW_SinglePagePrint_CB.Text = "Single Page Print"
        Me.EW_SinglePagePrint_CB.UseVisualStyleBackColor = True
        '
        'EW_Cess_amount
        '
        Me.EW_Cess_amount.Location = New System.Drawing.Point(530, 244)
        Me.EW_Cess_amount.Name = "EW_Cess_amount"
        Me.EW_Cess_amount.ReadOnly = True
        Me.EW_Cess_amount.Size = New System.Drawing.Size(120, 21)
        Me.EW_Cess_amount.TabIndex = 348
        '
        'EW_sgst_amount
        '
        Me.EW_sgst_amount.Location = New System.Drawing.Point(530, 162)
        Me.EW_sgst_amount.Name = "EW_sgst_amount"
        Me.EW_sgst_amount.ReadOnly = True
        Me.EW_sgst_amount.Size = New System.Drawing.Size(120, 21)
        Me.EW_sgst_amount.TabIndex = 344
        '
        'EW_cgst_amount
        '
        Me.EW_cgst_amount.Location = New System.Drawing.Point(530, 120)
        Me.EW_cgst_amount.Name = "EW_cgst_amount"
        Me.EW_cgst_amount.ReadOnly = True
        Me.EW_cgst_amount.Size = New System.Drawing.Size(120, 21)
        Me.EW_cgst_amount.TabIndex = 342
        '
        'Get_TransporterName_Btn
        '
        Me.Get_TransporterName_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Get_TransporterName_Btn.ForeColor = System.Drawing.Color.Red
        Me.Get_TransporterName_Btn.Location = New System.Drawing.Point(175, 240)
        Me.Get_TransporterName_Btn.Name = "Get_TransporterName_Btn"
        Me.Get_TransporterName_Btn.Size = New System.Drawing.Size(18, 23)
        Me.Get_TransporterName_Btn.TabIndex = 433
        Me.Get_TransporterName_Btn.Text = "?"
        Me.Get_TransporterName_Btn.UseVisualStyleBackColor = True
        '
        'EW_Transporter_document_date_TB
        '
        Me.EW_Transporter_document_date_TB.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EW_Transporter_document_date_TB.Location = New System.Drawing.Point(204, 315)
        Me.EW_Transporter_document_date_TB.Name = "EW_Transporter_document_date_TB"
        Me.EW_Transporter_document_date_TB.ReadOnly = True
        Me.EW_Transporter_document_date_TB.Size = New System.Drawing.Size(95, 21)
        Me.EW_Transporter_document_date_TB.TabIndex = 432
        '
        'EW_Transporter_id
        '
        Me.EW_Transporter_id.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EW_Transporter_id.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EW_Transporter_id.FormattingEnabled = True
        Me.EW_Transporter_id.Location = New System.Drawing.Point(207, 241)
        Me.EW_Transporter_id.Name = "EW_Transporter_id"
        Me.EW_Transporter_id.Size = New System.Drawing.Size(279, 23)
        Me.EW_Transporter_id.TabIndex = 431
        '
        'Get_Distance_Btn
        '
        Me.Get_Distance_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Get_Distance_Btn.ForeColor = System.Drawing.Color.Red
        Me.Get_Distance_Btn.Location = New System.Drawing.Point(369, 166)
        Me.Get_Distance_Btn.Name = "Get_Distance_Btn"
        Me.Get_Distance_Btn.Size = New System.Drawing.Size(18, 23)
        Me.Get_Distance_Btn.TabIndex = 430
        Me.Get_Distance_Btn.Text = "?"
        Me.Get_Distance_Btn.UseVisualStyleBackColor = True
        '
        'DC_EwayBill_Show_CBx
        '
        Me.DC_EwayBill_Show_CBx.AutoSize = True
        Me.DC_EwayBill_Show_CBx.Location = New System.Drawing.Point(1066, 44)
        Me.DC_EwayBill_Show_CBx.Name = "DC_EwayBill_Show_CBx"
        Me.DC_EwayBill_Show_CBx.Size = New System.Drawing.Size(98, 19)
        Me.DC_EwayBill_Show_CBx.TabIndex = 429
        Me.DC_EwayBill_Show_CBx.Text = "Show Setting"
        Me.DC_EwayBill_Show_CBx.UseVisualStyleBackColor = True
        '
        'Label493
        '
        Me.Label493.AutoSize = True
        Me.Label493.Location = New System.Drawing.Point(933, 5)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(45, 15)
        Me.Label493.TabIndex = 425
        Me.Label493.Text = "Expire:"
        '
        'Label492
        '
        Me.Label492.AutoSize = True
        Me.Label492.Location = New System.Drawing.Point(719, 3)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(43, 15)
        Me.Label492.TabIndex = 424
        Me.Label492.Text = "Dated:"
        '
        'Label490
        '
        Me.Label490.AutoSize = True
        Me.Label490.Location = New System.Drawing.Point(473, 2)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(80, 15)
        Me.Label490.TabIndex = 423
        Me.Label490.Text = "EWay Bill No:"
        '
        'EsayBill_URL_RT
        '
        Me.EsayBill_URL_RT.Location = New System.Drawing.Point(1190, 8)
        Me.EsayBill_URL_RT.Name = "EsayBill_URL_RT"
        Me.EsayBill_URL_RT.Size = New System.Drawing.Size(61, 52)
        Me.EsayBill_URL_RT.TabIndex = 421
        Me.EsayBill_URL_RT.Text = ""
        '
        'EsayBillValidDt_LB
        '
        Me.EsayBillValidDt_LB.AutoSize = True
        Me.EsayBillValidDt_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsayBillValidDt_LB.ForeColor = System.Drawing.Color.Green
        Me.EsayBillValidDt_LB.Location = New System.Drawing.Point(982, 5)
        Me.EsayBillValidDt_LB.Name = "EsayBillValidDt_LB"
        Me.EsayBillValidDt_LB.Size = New System.Drawing.Size(141, 16)
        Me.EsayBillValidDt_LB.TabIndex = 419
        Me.EsayBillValidDt_LB.Text = "EsayBillValidDt_LB"
        '
        'EsayBillDt_LB
        '
        Me.EsayBillDt_LB.AutoSize = True
        Me.EsayBillDt_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsayBillDt_LB.ForeColor = System.Drawing.Color.Green
        Me.EsayBillDt_LB.Location = New System.Drawing.Point(769, 4)
        Me.EsayBillDt_LB.Name = "EsayBillDt_LB"
        Me.EsayBillDt_LB.Size = New System.Drawing.Size(105, 16)
        Me.EsayBillDt_LB.TabIndex = 418
        Me.EsayBillDt_LB.Text = "EsayBillDt_LB"
        '
        'EsayBillNo_LB
        '
        Me.EsayBillNo_LB.AutoSize = True
        Me.EsayBillNo_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsayBillNo_LB.ForeColor = System.Drawing.Color.Green
        Me.EsayBillNo_LB.Location = New System.Drawing.Point(562, 2)
        Me.EsayBillNo_LB.Name = "EsayBillNo_LB"
        Me.EsayBillNo_LB.Size = New System.Drawing.Size(110, 16)
        Me.EsayBillNo_LB.TabIndex = 417
        Me.EsayBillNo_LB.Text = "EsayBillNo_LB"
        '
        'Label476
        '
        Me.Label476.AutoSize = True
        Me.Label476.Location = New System.Drawing.Point(2, 5)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(88, 15)
        Me.Label476.TabIndex = 401
        Me.Label476.Text = "User_ref_Save"
        '
        'EW_transportation_mode
        '
        Me.EW_transportation_mode.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EW_transportation_mode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EW_transportation_mode.FormattingEnabled = True
        Me.EW_transportation_mode.Items.AddRange(New Object() {"Road", "Rail", "Air", "Ship"})
        Me.EW_transportation_mode.Location = New System.Drawing.Point(205, 168)
        Me.EW_transportation_mode.Name = "EW_transportation_mode"
        Me.EW_transportation_mode.Size = New System.Drawing.Size(100, 23)
        Me.EW_transportation_mode.TabIndex = 399
        Me.EW_transportation_mode.Text = "Road"
        '
        'EW_transportation_distance
        '
        Me.EW_transportation_distance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EW_transportation_distance.Location = New System.Drawing.Point(393, 168)
        Me.EW_transportation_distance.MaxLength = 4
        Me.EW_transportation_distance.Name = "EW_transportation_distance"
        Me.EW_transportation_distance.Size = New System.Drawing.Size(89, 21)
        Me.EW_transportation_distance.TabIndex = 398
        Me.EW_transportation_distance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label463
        '
        Me.Label463.AutoSize = True
        Me.Label463.Location = New System.Drawing.Point(310, 168)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(55, 15)
        Me.Label463.TabIndex = 397
        Me.Label463.Text = "Distance"
        '
        'Label417
        '
        Me.Label417.AutoSize = True
        Me.Label417.Location = New System.Drawing.Point(10, 166)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(175, 15)
        Me.Label417.TabIndex = 395
        Me.Label417.Text = "Transportation Mode, Distance"
        '
        'Eway_Consignee_Panel
        '
        Me.Eway_Consignee_Panel.AutoScroll = True
        Me.Eway_Consignee_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Eway_Consignee_Panel.Controls.Add(Me.EW_actual_to_state_name)
        Me.Eway_Consignee_Panel.Controls.Add(Me.Label455)
        Me.Eway_Consignee_Panel.Controls.Add(Me.EW_state_of_supply)
        Me.Eway_Consignee_Panel.Controls.Add(Me.Label456)
        Me.Eway_Consignee_Panel.Controls.Add(Me.EW_pincode_of_consignee)
        Me.Eway_Consignee_Panel.Controls.Add(Me.Label457)
        Me.Eway_Consignee_Panel.Controls.Add(Me.EW_place_of_consignee)
        Me.Eway_Consignee_Panel.Controls.Add(Me.Label458)
        Me.Eway_Consignee_Panel.Controls.Add(Me.EW_address2_of_consignee)
        Me.Eway_Consignee_Panel.Controls.Add(Me.Label459)
        Me.Eway_Consignee_Panel.Controls.Add(Me.EW_address1_of_consignee)
        Me.Eway_Consignee_Panel.Controls.Add(Me.Label460)
        Me.Eway_Consignee_Panel.Controls.Add(Me.EW_legal_name_of_consignee)
        Me.Eway_Consignee_Panel.Controls.Add(Me.Label461)
        Me.Eway_Consignee_Panel.Controls.Add(Me.EW_gstin_of_consignee)
        Me.Eway_Consignee_Panel.Controls.Add(Me.Label462)
        Me.Eway_Consignee_Panel.Location = New System.Drawing.Point(700, 67)
        Me.Eway_Consignee_Panel.Name = "Eway_Consignee_Panel"
        Me.Eway_Consignee_Panel.Size = New System.Drawing.Size(550, 134)
        Me.Eway_Consignee_Panel.TabIndex = 394
        '
        'EW_actual_to_state_name
        '
        Me.EW_actual_to_state_name.Location = New System.Drawing.Point(377, 109)
        Me.EW_actual_to_state_name.Name = "EW_actual_to_state_name"
        Me.EW_actual_to_state_name.ReadOnly = True
        Me.EW_actual_to_state_name.Size = New System.Drawing.Size(116, 21)
        Me.EW_actual_to_state_name.TabIndex = 392
        '
        'Label455
        '
        Me.Label455.AutoSize = True
        Me.Label455.Location = New System.Drawing.Point(378, 93)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(129, 15)
        Me.Label455.TabIndex = 391
        Me.Label455.Text = "actual_to_state_name"
        '
        'EW_state_of_supply
        '
        Me.EW_state_of_supply.Location = New System.Drawing.Point(246, 109)
        Me.EW_state_of_supply.Name = "EW_state_of_supply"
        Me.EW_state_of_supply.ReadOnly = True
        Me.EW_state_of_supply.Size = New System.Drawing.Size(118, 21)
        Me.EW_state_of_supply.TabIndex = 390
        '
        'Label456
        '
        Me.Label456.AutoSize = True
        Me.Label456.Location = New System.Drawing.Point(284, 92)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(92, 15)
        Me.Label456.TabIndex = 389
        Me.Label456.Text = "state_of_supply"
        '
        'EW_pincode_of_consignee
        '
        Me.EW_pincode_of_consignee.Location = New System.Drawing.Point(127, 110)
        Me.EW_pincode_of_consignee.Name = "EW_pincode_of_consignee"
        Me.EW_pincode_of_consignee.ReadOnly = True
        Me.EW_pincode_of_consignee.Size = New System.Drawing.Size(111, 21)
        Me.EW_pincode_of_consignee.TabIndex = 388
        '
        'Label457
        '
        Me.Label457.AutoSize = True
        Me.Label457.Location = New System.Drawing.Point(124, 93)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(132, 15)
        Me.Label457.TabIndex = 387
        Me.Label457.Text = "pincode_of_consignee"
        '
        'EW_place_of_consignee
        '
        Me.EW_place_of_consignee.Location = New System.Drawing.Point(12, 109)
        Me.EW_place_of_consignee.Name = "EW_place_of_consignee"
        Me.EW_place_of_consignee.ReadOnly = True
        Me.EW_place_of_consignee.Size = New System.Drawing.Size(108, 21)
        Me.EW_place_of_consignee.TabIndex = 386
        '
        'Label458
        '
        Me.Label458.AutoSize = True
        Me.Label458.Location = New System.Drawing.Point(9, 93)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(118, 15)
        Me.Label458.TabIndex = 385
        Me.Label458.Text = "place_of_consignee"
        '
        'EW_address2_of_consignee
        '
        Me.EW_address2_of_consignee.Location = New System.Drawing.Point(173, 70)
        Me.EW_address2_of_consignee.Name = "EW_address2_of_consignee"
        Me.EW_address2_of_consignee.ReadOnly = True
        Me.EW_address2_of_consignee.Size = New System.Drawing.Size(357, 21)
        Me.EW_address2_of_consignee.TabIndex = 384
        '
        'Label459
        '
        Me.Label459.AutoSize = True
        Me.Label459.Location = New System.Drawing.Point(7, 73)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(139, 15)
        Me.Label459.TabIndex = 383
        Me.Label459.Text = "address2_of_consignee"
        '
        'EW_address1_of_consignee
        '
        Me.EW_address1_of_consignee.Location = New System.Drawing.Point(173, 48)
        Me.EW_address1_of_consignee.Name = "EW_address1_of_consignee"
        Me.EW_address1_of_consignee.ReadOnly = True
        Me.EW_address1_of_consignee.Size = New System.Drawing.Size(357, 21)
        Me.EW_address1_of_consignee.TabIndex = 382
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.Location = New System.Drawing.Point(9, 50)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(139, 15)
        Me.Label460.TabIndex = 381
        Me.Label460.Text = "address1_of_consignee"
        '
        'EW_legal_name_of_consignee
        '
        Me.EW_legal_name_of_consignee.Location = New System.Drawing.Point(173, 26)
        Me.EW_legal_name_of_consignee.Name = "EW_legal_name_of_consignee"
        Me.EW_legal_name_of_consignee.ReadOnly = True
        Me.EW_legal_name_of_consignee.Size = New System.Drawing.Size(358, 21)
        Me.EW_legal_name_of_consignee.TabIndex = 380
        '
        'Label461
        '
        Me.Label461.AutoSize = True
        Me.Label461.Location = New System.Drawing.Point(8, 26)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(154, 15)
        Me.Label461.TabIndex = 379
        Me.Label461.Text = "legal_name_of_consignee"
        '
        'EW_gstin_of_consignee
        '
        Me.EW_gstin_of_consignee.Location = New System.Drawing.Point(172, 3)
        Me.EW_gstin_of_consignee.Name = "EW_gstin_of_consignee"
        Me.EW_gstin_of_consignee.ReadOnly = True
        Me.EW_gstin_of_consignee.Size = New System.Drawing.Size(204, 21)
        Me.EW_gstin_of_consignee.TabIndex = 378
        '
        'Label462
        '
        Me.Label462.AutoSize = True
        Me.Label462.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label462.Location = New System.Drawing.Point(7, 5)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(150, 16)
        Me.Label462.TabIndex = 377
        Me.Label462.Text = "Gstin_of_Consignee`"
        '
        'Eway_Consignor_Panel
        '
        Me.Eway_Consignor_Panel.AutoScroll = True
        Me.Eway_Consignor_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Eway_Consignor_Panel.Controls.Add(Me.EW_actual_from_state_name)
        Me.Eway_Consignor_Panel.Controls.Add(Me.Label454)
        Me.Eway_Consignor_Panel.Controls.Add(Me.EW_state_of_consignor)
        Me.Eway_Consignor_Panel.Controls.Add(Me.Label453)
        Me.Eway_Consignor_Panel.Controls.Add(Me.EW_pincode_of_consignor)
        Me.Eway_Consignor_Panel.Controls.Add(Me.Label452)
        Me.Eway_Consignor_Panel.Controls.Add(Me.EW_place_of_consignor)
        Me.Eway_Consignor_Panel.Controls.Add(Me.Label451)
        Me.Eway_Consignor_Panel.Controls.Add(Me.EW_address2_of_consignor)
        Me.Eway_Consignor_Panel.Controls.Add(Me.Label450)
        Me.Eway_Consignor_Panel.Controls.Add(Me.EW_address1_of_consignor)
        Me.Eway_Consignor_Panel.Controls.Add(Me.Label449)
        Me.Eway_Consignor_Panel.Controls.Add(Me.EW_legal_name_of_consignor)
        Me.Eway_Consignor_Panel.Controls.Add(Me.Label426)
        Me.Eway_Consignor_Panel.Controls.Add(Me.EW_gstin_of_consignor)
        Me.Eway_Consignor_Panel.Controls.Add(Me.Label425)
        Me.Eway_Consignor_Panel.Location = New System.Drawing.Point(700, 206)
        Me.Eway_Consignor_Panel.Name = "Eway_Consignor_Panel"
        Me.Eway_Consignor_Panel.Size = New System.Drawing.Size(550, 131)
        Me.Eway_Consignor_Panel.TabIndex = 393
        '
        'EW_actual_from_state_name
        '
        Me.EW_actual_from_state_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.EW_actual_from_state_name.Location = New System.Drawing.Point(364, 104)
        Me.EW_actual_from_state_name.Name = "EW_actual_from_state_name"
        Me.EW_actual_from_state_name.ReadOnly = True
        Me.EW_actual_from_state_name.Size = New System.Drawing.Size(132, 20)
        Me.EW_actual_from_state_name.TabIndex = 392
        '
        'Label454
        '
        Me.Label454.AutoSize = True
        Me.Label454.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label454.Location = New System.Drawing.Point(364, 90)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(123, 13)
        Me.Label454.TabIndex = 391
        Me.Label454.Text = "actual_from_state_name"
        '
        'EW_state_of_consignor
        '
        Me.EW_state_of_consignor.Location = New System.Drawing.Point(235, 107)
        Me.EW_state_of_consignor.Name = "EW_state_of_consignor"
        Me.EW_state_of_consignor.ReadOnly = True
        Me.EW_state_of_consignor.Size = New System.Drawing.Size(116, 21)
        Me.EW_state_of_consignor.TabIndex = 390
        '
        'Label453
        '
        Me.Label453.AutoSize = True
        Me.Label453.Location = New System.Drawing.Point(252, 90)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(111, 15)
        Me.Label453.TabIndex = 389
        Me.Label453.Text = "state_of_consignor"
        '
        'EW_pincode_of_consignor
        '
        Me.EW_pincode_of_consignor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.EW_pincode_of_consignor.Location = New System.Drawing.Point(126, 108)
        Me.EW_pincode_of_consignor.Name = "EW_pincode_of_consignor"
        Me.EW_pincode_of_consignor.ReadOnly = True
        Me.EW_pincode_of_consignor.Size = New System.Drawing.Size(104, 20)
        Me.EW_pincode_of_consignor.TabIndex = 388
        '
        'Label452
        '
        Me.Label452.AutoSize = True
        Me.Label452.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label452.Location = New System.Drawing.Point(123, 91)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(112, 13)
        Me.Label452.TabIndex = 387
        Me.Label452.Text = "pincode_of_consignor"
        '
        'EW_place_of_consignor
        '
        Me.EW_place_of_consignor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.EW_place_of_consignor.Location = New System.Drawing.Point(6, 108)
        Me.EW_place_of_consignor.Name = "EW_place_of_consignor"
        Me.EW_place_of_consignor.ReadOnly = True
        Me.EW_place_of_consignor.Size = New System.Drawing.Size(113, 20)
        Me.EW_place_of_consignor.TabIndex = 386
        '
        'Label451
        '
        Me.Label451.AutoSize = True
        Me.Label451.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label451.Location = New System.Drawing.Point(5, 89)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(100, 13)
        Me.Label451.TabIndex = 385
        Me.Label451.Text = "place_of_consignor"
        '
        'EW_address2_of_consignor
        '
        Me.EW_address2_of_consignor.Location = New System.Drawing.Point(170, 68)
        Me.EW_address2_of_consignor.Name = "EW_address2_of_consignor"
        Me.EW_address2_of_consignor.ReadOnly = True
        Me.EW_address2_of_consignor.Size = New System.Drawing.Size(368, 21)
        Me.EW_address2_of_consignor.TabIndex = 384
        '
        'Label450
        '
        Me.Label450.AutoSize = True
        Me.Label450.Location = New System.Drawing.Point(5, 71)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(136, 15)
        Me.Label450.TabIndex = 383
        Me.Label450.Text = "address2_of_consignor"
        '
        'EW_address1_of_consignor
        '
        Me.EW_address1_of_consignor.Location = New System.Drawing.Point(170, 46)
        Me.EW_address1_of_consignor.Name = "EW_address1_of_consignor"
        Me.EW_address1_of_consignor.ReadOnly = True
        Me.EW_address1_of_consignor.Size = New System.Drawing.Size(369, 21)
        Me.EW_address1_of_consignor.TabIndex = 382
        '
        'Label449
        '
        Me.Label449.AutoSize = True
        Me.Label449.Location = New System.Drawing.Point(5, 46)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(136, 15)
        Me.Label449.TabIndex = 381
        Me.Label449.Text = "address1_of_consignor"
        '
        'EW_legal_name_of_consignor
        '
        Me.EW_legal_name_of_consignor.Location = New System.Drawing.Point(170, 24)
        Me.EW_legal_name_of_consignor.Name = "EW_legal_name_of_consignor"
        Me.EW_legal_name_of_consignor.ReadOnly = True
        Me.EW_legal_name_of_consignor.Size = New System.Drawing.Size(366, 21)
        Me.EW_legal_name_of_consignor.TabIndex = 380
        '
        'Label426
        '
        Me.Label426.AutoSize = True
        Me.Label426.Location = New System.Drawing.Point(5, 22)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(151, 15)
        Me.Label426.TabIndex = 379
        Me.Label426.Text = "legal_name_of_consignor"
        '
        'EW_gstin_of_consignor
        '
        Me.EW_gstin_of_consignor.Location = New System.Drawing.Point(170, 2)
        Me.EW_gstin_of_consignor.Name = "EW_gstin_of_consignor"
        Me.EW_gstin_of_consignor.ReadOnly = True
        Me.EW_gstin_of_consignor.Size = New System.Drawing.Size(218, 21)
        Me.EW_gstin_of_consignor.TabIndex = 378
        '
        'Label425
        '
        Me.Label425.AutoSize = True
        Me.Label425.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label425.Location = New System.Drawing.Point(5, 2)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(141, 16)
        Me.Label425.TabIndex = 377
        Me.Label425.Text = "Gstin_of_Consignor"
        '
        'Label436
        '
        Me.Label436.AutoSize = True
        Me.Label436.Location = New System.Drawing.Point(10, 243)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(87, 15)
        Me.Label436.TabIndex = 351
        Me.Label436.Text = "Transporter_id"
        '
        'Label441
        '
        Me.Label441.AutoSize = True
        Me.Label441.Location = New System.Drawing.Point(10, 217)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(76, 15)
        Me.Label441.TabIndex = 361
        Me.Label441.Text = "Vehicle Type"
        '
        'Label440
        '
        Me.Label440.AutoSize = True
        Me.Label440.Location = New System.Drawing.Point(10, 195)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(104, 15)
        Me.Label440.TabIndex = 359
        Me.Label440.Text = "Vehicle Number   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label440.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'EW_Transporter_document_date
        '
        Me.EW_Transporter_document_date.CalendarForeColor = System.Drawing.Color.Cyan
        Me.EW_Transporter_document_date.CalendarTitleForeColor = System.Drawing.Color.Cyan
        Me.EW_Transporter_document_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EW_Transporter_document_date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EW_Transporter_document_date.Location = New System.Drawing.Point(293, 315)
        Me.EW_Transporter_document_date.Name = "EW_Transporter_document_date"
        Me.EW_Transporter_document_date.Size = New System.Drawing.Size(22, 21)
        Me.EW_Transporter_document_date.TabIndex = 358
        Me.EW_Transporter_document_date.TabStop = False
        '
        'Label439
        '
        Me.Label439.AutoSize = True
        Me.Label439.Location = New System.Drawing.Point(10, 315)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(163, 15)
        Me.Label439.TabIndex = 357
        Me.Label439.Text = "Transporter_document_date"
        '
        'EW_Transporter_document_number
        '
        Me.EW_Transporter_document_number.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EW_Transporter_document_number.Location = New System.Drawing.Point(205, 289)
        Me.EW_Transporter_document_number.Name = "EW_Transporter_document_number"
        Me.EW_Transporter_document_number.Size = New System.Drawing.Size(281, 21)
        Me.EW_Transporter_document_number.TabIndex = 356
        '
        'Label438
        '
        Me.Label438.AutoSize = True
        Me.Label438.Location = New System.Drawing.Point(10, 289)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(182, 15)
        Me.Label438.TabIndex = 355
        Me.Label438.Text = "Transporter_document_number"
        '
        'EW_Transporter_name
        '
        Me.EW_Transporter_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EW_Transporter_name.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EW_Transporter_name.FormattingEnabled = True
        Me.EW_Transporter_name.Location = New System.Drawing.Point(205, 265)
        Me.EW_Transporter_name.Name = "EW_Transporter_name"
        Me.EW_Transporter_name.Size = New System.Drawing.Size(281, 23)
        Me.EW_Transporter_name.TabIndex = 354
        '
        'Label437
        '
        Me.Label437.AutoSize = True
        Me.Label437.Location = New System.Drawing.Point(10, 265)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(109, 15)
        Me.Label437.TabIndex = 353
        Me.Label437.Text = "Transporter_name"
        '
        'EW_Cess_nonadvol_value
        '
        Me.EW_Cess_nonadvol_value.Location = New System.Drawing.Point(530, 288)
        Me.EW_Cess_nonadvol_value.Name = "EW_Cess_nonadvol_value"
        Me.EW_Cess_nonadvol_value.ReadOnly = True
        Me.EW_Cess_nonadvol_value.Size = New System.Drawing.Size(120, 21)
        Me.EW_Cess_nonadvol_value.TabIndex = 350
        '
        'Label435
        '
        Me.Label435.AutoSize = True
        Me.Label435.Location = New System.Drawing.Point(530, 271)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(127, 15)
        Me.Label435.TabIndex = 349
        Me.Label435.Text = "Cess_nonadvol_value"
        '
        'Label434
        '
        Me.Label434.AutoSize = True
        Me.Label434.Location = New System.Drawing.Point(530, 226)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(83, 15)
        Me.Label434.TabIndex = 347
        Me.Label434.Text = "Cess_amount"
        '
        'EW_igst_amount
        '
        Me.EW_igst_amount.Location = New System.Drawing.Point(530, 202)
        Me.EW_igst_amount.Name = "EW_igst_amount"
        Me.EW_igst_amount.ReadOnly = True
        Me.EW_igst_amount.Size = New System.Drawing.Size(120, 21)
        Me.EW_igst_amount.TabIndex = 346
        '
        'Label433
        '
        Me.Label433.AutoSize = True
        Me.Label433.Location = New System.Drawing.Point(530, 185)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(75, 15)
        Me.Label433.TabIndex = 345
        Me.Label433.Text = "Igst_amount"
        '
        'Label432
        '
        Me.Label432.AutoSize = True
        Me.Label432.Location = New System.Drawing.Point(530, 145)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(80, 15)
        Me.Label432.TabIndex = 343
        Me.Label432.Text = "Sgst_amount"
        '
        'Label431
        '
        Me.Label431.AutoSize = True
        Me.Label431.Location = New System.Drawing.Point(530, 104)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(80, 15)
        Me.Label431.TabIndex = 341
        Me.Label431.Text = "Cgst_amount"
        '
        'EW_taxable_amount
        '
        Me.EW_taxable_amount.Location = New System.Drawing.Point(530, 83)
        Me.EW_taxable_amount.Name = "EW_taxable_amount"
        Me.EW_taxable_amount.ReadOnly = True
        Me.EW_taxable_amount.Size = New System.Drawing.Size(120, 21)
        Me.EW_taxable_amount.TabIndex = 340
        '
        'EW_total_invoice_value
        '
        Me.EW_total_invoice_value.Location = New System.Drawing.Point(805, 43)
        Me.EW_total_invoice_value.Name = "EW_total_invoice_value"
        Me.EW_total_invoice_value.ReadOnly = True
        Me.EW_total_invoice_value.Size = New System.Drawing.Size(120, 21)
        Me.EW_total_invoice_value.TabIndex = 339
        '
        'EW_other_value
        '
        Me.EW_other_value.Location = New System.Drawing.Point(680, 44)
        Me.EW_other_value.Name = "EW_other_value"
        Me.EW_other_value.Size = New System.Drawing.Size(100, 21)
        Me.EW_other_value.TabIndex = 338
        '
        'Label430
        '
        Me.Label430.AutoSize = True
        Me.Label430.Location = New System.Drawing.Point(530, 63)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(100, 15)
        Me.Label430.TabIndex = 337
        Me.Label430.Text = "Taxable_amount"
        '
        'Label429
        '
        Me.Label429.AutoSize = True
        Me.Label429.Location = New System.Drawing.Point(801, 25)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(115, 15)
        Me.Label429.TabIndex = 335
        Me.Label429.Text = "Total_invoice_value"
        '
        'Label428
        '
        Me.Label428.AutoSize = True
        Me.Label428.Location = New System.Drawing.Point(690, 27)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(73, 15)
        Me.Label428.TabIndex = 333
        Me.Label428.Text = "Other_value"
        '
        'Label427
        '
        Me.Label427.AutoSize = True
        Me.Label427.Location = New System.Drawing.Point(557, 25)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(100, 15)
        Me.Label427.TabIndex = 331
        Me.Label427.Text = "Transaction_type"
        '
        'EW_document_date
        '
        Me.EW_document_date.Enabled = False
        Me.EW_document_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EW_document_date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EW_document_date.Location = New System.Drawing.Point(437, 39)
        Me.EW_document_date.Name = "EW_document_date"
        Me.EW_document_date.Size = New System.Drawing.Size(105, 21)
        Me.EW_document_date.TabIndex = 325
        Me.EW_document_date.TabStop = False
        '
        'Label424
        '
        Me.Label424.AutoSize = True
        Me.Label424.Location = New System.Drawing.Point(327, 42)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(95, 15)
        Me.Label424.TabIndex = 324
        Me.Label424.Text = "Document_date"
        '
        'EW_document_number
        '
        Me.EW_document_number.Enabled = False
        Me.EW_document_number.FormattingEnabled = True
        Me.EW_document_number.Location = New System.Drawing.Point(129, 35)
        Me.EW_document_number.Name = "EW_document_number"
        Me.EW_document_number.Size = New System.Drawing.Size(188, 23)
        Me.EW_document_number.TabIndex = 323
        '
        'Label423
        '
        Me.Label423.AutoSize = True
        Me.Label423.Location = New System.Drawing.Point(10, 41)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(114, 15)
        Me.Label423.TabIndex = 322
        Me.Label423.Text = "Document_number"
        '
        'EW_document_type
        '
        Me.EW_document_type.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EW_document_type.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EW_document_type.FormattingEnabled = True
        Me.EW_document_type.Items.AddRange(New Object() {"Tax Invoice", "Bill of Supply", "Bill of Entry", "Delivery Challan", "Credit Note", "Others"})
        Me.EW_document_type.Location = New System.Drawing.Point(205, 142)
        Me.EW_document_type.Name = "EW_document_type"
        Me.EW_document_type.Size = New System.Drawing.Size(281, 23)
        Me.EW_document_type.TabIndex = 321
        Me.EW_document_type.Text = "Delivery Challan"
        '
        'Label422
        '
        Me.Label422.AutoSize = True
        Me.Label422.Location = New System.Drawing.Point(10, 142)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(93, 15)
        Me.Label422.TabIndex = 320
        Me.Label422.Text = "Document_type"
        '
        'EW_sub_supply_description
        '
        Me.EW_sub_supply_description.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EW_sub_supply_description.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EW_sub_supply_description.FormattingEnabled = True
        Me.EW_sub_supply_description.Items.AddRange(New Object() {"Supply Material", "Return Customer Material", "Return Jobwork Mateiral"})
        Me.EW_sub_supply_description.Location = New System.Drawing.Point(205, 118)
        Me.EW_sub_supply_description.Name = "EW_sub_supply_description"
        Me.EW_sub_supply_description.Size = New System.Drawing.Size(281, 23)
        Me.EW_sub_supply_description.TabIndex = 319
        '
        'Label421
        '
        Me.Label421.AutoSize = True
        Me.Label421.Location = New System.Drawing.Point(10, 122)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(136, 15)
        Me.Label421.TabIndex = 318
        Me.Label421.Text = "sub_supply_description"
        '
        'EW_sub_supply_type
        '
        Me.EW_sub_supply_type.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EW_sub_supply_type.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EW_sub_supply_type.FormattingEnabled = True
        Me.EW_sub_supply_type.Items.AddRange(New Object() {"Supply", "Import", "Export", "Job Work", "For Own Use", "Job work Returns", "Sales Return", "Others", "SKD/CKD", "Line Sales", "Recipient  Not Known", "Exhibition or Fairs"})
        Me.EW_sub_supply_type.Location = New System.Drawing.Point(205, 94)
        Me.EW_sub_supply_type.Name = "EW_sub_supply_type"
        Me.EW_sub_supply_type.Size = New System.Drawing.Size(281, 23)
        Me.EW_sub_supply_type.TabIndex = 317
        '
        'Label420
        '
        Me.Label420.AutoSize = True
        Me.Label420.Location = New System.Drawing.Point(10, 94)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(100, 15)
        Me.Label420.TabIndex = 416
        Me.Label420.Text = "Sub_supply_type"
        '
        'EW_supply_type
        '
        Me.EW_supply_type.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EW_supply_type.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EW_supply_type.FormattingEnabled = True
        Me.EW_supply_type.Items.AddRange(New Object() {"Inward", "Outward"})
        Me.EW_supply_type.Location = New System.Drawing.Point(205, 69)
        Me.EW_supply_type.Name = "EW_supply_type"
        Me.EW_supply_type.Size = New System.Drawing.Size(281, 23)
        Me.EW_supply_type.TabIndex = 315
        Me.EW_supply_type.Text = "Outward"
        '
        'Label419
        '
        Me.Label419.AutoSize = True
        Me.Label419.Location = New System.Drawing.Point(10, 69)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(77, 15)
        Me.Label419.TabIndex = 314
        Me.Label419.Text = "Supply_Type"
        '
        'Eway_Get_Data_Btn
        '
        Me.Eway_Get_Data_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Eway_Get_Data_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eway_Get_Data_Btn.Location = New System.Drawing.Point(7, 4)
        Me.Eway_Get_Data_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Eway_Get_Data_Btn.Name = "Eway_Get_Data_Btn"
        Me.Eway_Get_Data_Btn.Size = New System.Drawing.Size(150, 32)
        Me.Eway_Get_Data_Btn.TabIndex = 396
        Me.Eway_Get_Data_Btn.Tag = "New"
        Me.Eway_Get_Data_Btn.Text = "Load  Data"
        Me.Eway_Get_Data_Btn.UseVisualStyleBackColor = False
        '
        'EwayBill_Main_DG
        '
        Me.EwayBill_Main_DG.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EwayBill_Main_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EwayBill_Main_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EWD_product_name, Me.EWD_product_description, Me.EWD_hsn_code, Me.EWD_quantity, Me.EWD_unit_of_product, Me.EWD_cgst_rate, Me.EWD_sgst_rate, Me.EWD_igst_rate, Me.EWD_cess_rate, Me.EWD_cessNonAdvol, Me.EWD_taxable_amount})
        Me.EwayBill_Main_DG.Location = New System.Drawing.Point(5, 430)
        Me.EwayBill_Main_DG.Name = "EwayBill_Main_DG"
        Me.EwayBill_Main_DG.ReadOnly = True
        Me.EwayBill_Main_DG.Size = New System.Drawing.Size(1255, 236)
        Me.EwayBill_Main_DG.TabIndex = 395
        '
        'EWD_product_name
        '
        Me.EWD_product_name.HeaderText = "product_name"
        Me.EWD_product_name.Name = "EWD_product_name"
        Me.EWD_product_name.ReadOnly = True
        '
        'EWD_product_description
        '
        Me.EWD_product_description.HeaderText = "product_description"
        Me.EWD_product_description.Name = "EWD_product_description"
        Me.EWD_product_description.ReadOnly = True
        '
        'EWD_hsn_code
        '
        Me.EWD_hsn_code.HeaderText = "hsn_code"
        Me.EWD_hsn_code.Name = "EWD_hsn_code"
        Me.EWD_hsn_code.ReadOnly = True
        Me.EWD_hsn_code.Width = 80
        '
        'EWD_quantity
        '
        Me.EWD_quantity.HeaderText = "quantity"
        Me.EWD_quantity.Name = "EWD_quantity"
        Me.EWD_quantity.ReadOnly = True
        Me.EWD_quantity.Width = 50
        '
        'EWD_unit_of_product
        '
        Me.EWD_unit_of_product.HeaderText = "unit_of_product"
        Me.EWD_unit_of_product.Name = "EWD_unit_of_product"
        Me.EWD_unit_of_product.ReadOnly = True
        Me.EWD_unit_of_product.Width = 40
        '
        'EWD_cgst_rate
        '
        Me.EWD_cgst_rate.HeaderText = "cgst_rate"
        Me.EWD_cgst_rate.Name = "EWD_cgst_rate"
        Me.EWD_cgst_rate.ReadOnly = True
        Me.EWD_cgst_rate.Width = 50
        '
        'EWD_sgst_rate
        '
        Me.EWD_sgst_rate.HeaderText = "sgst_rate"
        Me.EWD_sgst_rate.Name = "EWD_sgst_rate"
        Me.EWD_sgst_rate.ReadOnly = True
        Me.EWD_sgst_rate.Width = 50
        '
        'EWD_igst_rate
        '
        Me.EWD_igst_rate.HeaderText = "igst_rate"
        Me.EWD_igst_rate.Name = "EWD_igst_rate"
        Me.EWD_igst_rate.ReadOnly = True
        Me.EWD_igst_rate.Width = 50
        '
        'EWD_cess_rate
        '
        Me.EWD_cess_rate.HeaderText = "cess_rate"
        Me.EWD_cess_rate.Name = "EWD_cess_rate"
        Me.EWD_cess_rate.ReadOnly = True
        Me.EWD_cess_rate.Width = 50
        '
        'EWD_cessNonAdvol
        '
        Me.EWD_cessNonAdvol.HeaderText = "cessNonAdvol"
        Me.EWD_cessNonAdvol.Name = "EWD_cessNonAdvol"
        Me.EWD_cessNonAdvol.ReadOnly = True
        Me.EWD_cessNonAdvol.Width = 50
        '
        'EWD_taxable_amount
        '
        Me.EWD_taxable_amount.HeaderText = "taxable_amount"
        Me.EWD_taxable_amount.Name = "EWD_taxable_amount"
        Me.EWD_taxable_amount.ReadOnly = True
        '
        'EW_access_token
        '
        Me.EW_access_token.AutoSize = True
        Me.EW_access_token.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EW_access_token.ForeColor = System.Drawing.Color.Crimson
        Me.EW_access_token.Location = New System.Drawing.Point(104, 40)
        Me.EW_access_token.Name = "EW_access_token"
        Me.EW_access_token.Size = New System.Drawing.Size(23, 15)
        Me.EW_access_token.TabIndex = 311
        Me.EW_access_token.Text = "AT"
        '
        'Label415
        '
        Me.Label415.AutoSize = True
        Me.Label415.Location = New System.Drawing.Point(8, 40)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(91, 16)
        Me.Label415.TabIndex = 310
        Me.Label415.Text = "AccessToken"
        '
        'GenerateEwayBill_Test_Btn
        '
        Me.GenerateEwayBill_Test_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GenerateEwayBill_Test_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenerateEwayBill_Test_Btn.Location = New System.Drawing.Point(158, 3)
        Me.GenerateEwayBill_Test_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GenerateEwayBill_Test_Btn.Name = "GenerateEwayBill_Test_Btn"
        Me.GenerateEwayBill_Test_Btn.Size = New System.Drawing.Size(150, 32)
        Me.GenerateEwayBill_Test_Btn.TabIndex = 309
        Me.GenerateEwayBill_Test_Btn.Tag = "New"
        Me.GenerateEwayBill_Test_Btn.Text = "Generate EWayBill"
        Me.GenerateEwayBill_Test_Btn.UseVisualStyleBackColor = False
        '
        'Check_btn
        '
        Me.Check_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Check_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check_btn.Location = New System.Drawing.Point(724, 4)
        Me.Check_btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Check_btn.Name = "Check_btn"
        Me.Check_btn.Size = New System.Drawing.Size(159, 34)
        Me.Check_btn.TabIndex = 422
        Me.Check_btn.Tag = "New"
        Me.Check_btn.Text = "Download Eway Bill"
        Me.Check_btn.UseVisualStyleBackColor = False
        '
        'Cancel_E_Way_TabPage
        '
        Me.Cancel_E_Way_TabPage.Controls.Add(Me.Eway_Panel19)
        Me.Cancel_E_Way_TabPage.Controls.Add(Me.Cancel_Result_RT)
        Me.Cancel_E_Way_TabPage.Controls.Add(Me.Eway_Cancel_Remarks_Cbx)
        Me.Cancel_E_Way_TabPage.Controls.Add(Me.Label495)
        Me.Cancel_E_Way_TabPage.Controls.Add(Me.Eway_Cancel_Reason_Cbx)
        Me.Cancel_E_Way_TabPage.Controls.Add(Me.Label496)
        Me.Cancel_E_Way_TabPage.Controls.Add(Me.Cancel_Eway_Bill_Btn)
        Me.Cancel_E_Way_TabPage.Location = New System.Drawing.Point(4, 25)
        Me.Cancel_E_Way_TabPage.Name = "Cancel_E_Way_TabPage"
        Me.Cancel_E_Way_TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Cancel_E_Way_TabPage.Size = New System.Drawing.Size(1381, 583)
        Me.Cancel_E_Way_TabPage.TabIndex = 1
        Me.Cancel_E_Way_TabPage.Text = "Cancel E-Way "
        Me.Cancel_E_Way_TabPage.UseVisualStyleBackColor = True
        '
        'Eway_Panel19
        '
        Me.Eway_Panel19.Controls.Add(Me.Cancel_EwayBill_Pass_RT)
        Me.Eway_Panel19.Controls.Add(Me.EwayMain_MasterTransporter_RT)
        Me.Eway_Panel19.Controls.Add(Me.EwayGet_Main_Items_RT)
        Me.Eway_Panel19.Controls.Add(Me.Cancel_EwayBill_RT)
        Me.Eway_Panel19.Controls.Add(Me.GenerateEwayBtoB_RT)
        Me.Eway_Panel19.Controls.Add(Me.EwayGet_Items_RT)
        Me.Eway_Panel19.Controls.Add(Me.EwayItem_Master_RT)
        Me.Eway_Panel19.Controls.Add(Me.EwayMain_Master_RT)
        Me.Eway_Panel19.Location = New System.Drawing.Point(11, 170)
        Me.Eway_Panel19.Name = "Eway_Panel19"
        Me.Eway_Panel19.Size = New System.Drawing.Size(1132, 486)
        Me.Eway_Panel19.TabIndex = 499
        Me.Eway_Panel19.Visible = False
        '
        'Cancel_EwayBill_Pass_RT
        '
        Me.Cancel_EwayBill_Pass_RT.Location = New System.Drawing.Point(254, 19)
        Me.Cancel_EwayBill_Pass_RT.Name = "Cancel_EwayBill_Pass_RT"
        Me.Cancel_EwayBill_Pass_RT.Size = New System.Drawing.Size(224, 177)
        Me.Cancel_EwayBill_Pass_RT.TabIndex = 498
        Me.Cancel_EwayBill_Pass_RT.Text = "{" & Global.Microsoft.VisualBasic.ChrW(10) & """access_token"":""MM_Token""," & Global.Microsoft.VisualBasic.ChrW(10) & """userGstin"":""MM_USER_GST_NO""," & Global.Microsoft.VisualBasic.ChrW(10) & """eway_bill_nu" &
    "mber"": MM_EWAYBILL_NO," & Global.Microsoft.VisualBasic.ChrW(10) & """reason_of_cancel"": ""MM_REASON""," & Global.Microsoft.VisualBasic.ChrW(10) & """cancel_remark""" &
    ": ""MM_REMARKS""," & Global.Microsoft.VisualBasic.ChrW(10) & """data_source"":""erp""" & Global.Microsoft.VisualBasic.ChrW(10) & "}"
        '
        'EwayMain_MasterTransporter_RT
        '
        Me.EwayMain_MasterTransporter_RT.Location = New System.Drawing.Point(434, 202)
        Me.EwayMain_MasterTransporter_RT.Name = "EwayMain_MasterTransporter_RT"
        Me.EwayMain_MasterTransporter_RT.Size = New System.Drawing.Size(224, 183)
        Me.EwayMain_MasterTransporter_RT.TabIndex = 497
        Me.EwayMain_MasterTransporter_RT.Text = resources.GetString("EwayMain_MasterTransporter_RT.Text")
        '
        'EwayGet_Main_Items_RT
        '
        Me.EwayGet_Main_Items_RT.BackColor = System.Drawing.Color.Salmon
        Me.EwayGet_Main_Items_RT.Location = New System.Drawing.Point(10, 6)
        Me.EwayGet_Main_Items_RT.Name = "EwayGet_Main_Items_RT"
        Me.EwayGet_Main_Items_RT.Size = New System.Drawing.Size(185, 480)
        Me.EwayGet_Main_Items_RT.TabIndex = 2
        Me.EwayGet_Main_Items_RT.Text = resources.GetString("EwayGet_Main_Items_RT.Text")
        '
        'Cancel_EwayBill_RT
        '
        Me.Cancel_EwayBill_RT.Location = New System.Drawing.Point(515, 19)
        Me.Cancel_EwayBill_RT.Name = "Cancel_EwayBill_RT"
        Me.Cancel_EwayBill_RT.Size = New System.Drawing.Size(224, 177)
        Me.Cancel_EwayBill_RT.TabIndex = 5
        Me.Cancel_EwayBill_RT.Text = "{" & Global.Microsoft.VisualBasic.ChrW(10) & """access_token"":""MM_Token""," & Global.Microsoft.VisualBasic.ChrW(10) & """userGstin"":""MM_USER_GST_NO""," & Global.Microsoft.VisualBasic.ChrW(10) & """eway_bill_nu" &
    "mber"": MM_EWAYBILL_NO," & Global.Microsoft.VisualBasic.ChrW(10) & """reason_of_cancel"": ""MM_REASON""," & Global.Microsoft.VisualBasic.ChrW(10) & """cancel_remark""" &
    ": ""MM_REMARKS""," & Global.Microsoft.VisualBasic.ChrW(10) & """data_source"":""erp""" & Global.Microsoft.VisualBasic.ChrW(10) & "}"
        '
        'GenerateEwayBtoB_RT
        '
        Me.GenerateEwayBtoB_RT.Location = New System.Drawing.Point(511, 218)
        Me.GenerateEwayBtoB_RT.Name = "GenerateEwayBtoB_RT"
        Me.GenerateEwayBtoB_RT.Size = New System.Drawing.Size(224, 106)
        Me.GenerateEwayBtoB_RT.TabIndex = 4
        Me.GenerateEwayBtoB_RT.Text = "{" & Global.Microsoft.VisualBasic.ChrW(10) & """access_token"":""em-access_token""," & Global.Microsoft.VisualBasic.ChrW(10) & """gstin_numbe" &
    "r"":""GSTIN_PLACEHOLDER""," & Global.Microsoft.VisualBasic.ChrW(10) & """eway_userName"": ""GSTIN_PLACEHOLDER""," & Global.Microsoft.VisualBasic.ChrW(10) & """ew" &
    "ay_password"": ""PASSWORD_PLACEHOLDER""" & Global.Microsoft.VisualBasic.ChrW(10) & "}"
        '
        'EwayGet_Items_RT
        '
        Me.EwayGet_Items_RT.Location = New System.Drawing.Point(261, 212)
        Me.EwayGet_Items_RT.Name = "EwayGet_Items_RT"
        Me.EwayGet_Items_RT.Size = New System.Drawing.Size(224, 103)
        Me.EwayGet_Items_RT.TabIndex = 3
        Me.EwayGet_Items_RT.Text = resources.GetString("EwayGet_Items_RT.Text")
        '
        'EwayItem_Master_RT
        '
        Me.EwayItem_Master_RT.Location = New System.Drawing.Point(912, 110)
        Me.EwayItem_Master_RT.Name = "EwayItem_Master_RT"
        Me.EwayItem_Master_RT.Size = New System.Drawing.Size(187, 236)
        Me.EwayItem_Master_RT.TabIndex = 1
        Me.EwayItem_Master_RT.Text = resources.GetString("EwayItem_Master_RT.Text")
        '
        'EwayMain_Master_RT
        '
        Me.EwayMain_Master_RT.Location = New System.Drawing.Point(757, 27)
        Me.EwayMain_Master_RT.Name = "EwayMain_Master_RT"
        Me.EwayMain_Master_RT.Size = New System.Drawing.Size(224, 185)
        Me.EwayMain_Master_RT.TabIndex = 0
        Me.EwayMain_Master_RT.Text = resources.GetString("EwayMain_Master_RT.Text")
        '
        'Cancel_Result_RT
        '
        Me.Cancel_Result_RT.Location = New System.Drawing.Point(218, 81)
        Me.Cancel_Result_RT.Name = "Cancel_Result_RT"
        Me.Cancel_Result_RT.Size = New System.Drawing.Size(224, 77)
        Me.Cancel_Result_RT.TabIndex = 498
        Me.Cancel_Result_RT.Text = ""
        '
        'Eway_Cancel_Remarks_Cbx
        '
        Me.Eway_Cancel_Remarks_Cbx.FormattingEnabled = True
        Me.Eway_Cancel_Remarks_Cbx.Items.AddRange(New Object() {"Wrong entry", "Cancelled the order"})
        Me.Eway_Cancel_Remarks_Cbx.Location = New System.Drawing.Point(107, 52)
        Me.Eway_Cancel_Remarks_Cbx.Name = "Eway_Cancel_Remarks_Cbx"
        Me.Eway_Cancel_Remarks_Cbx.Size = New System.Drawing.Size(339, 24)
        Me.Eway_Cancel_Remarks_Cbx.TabIndex = 497
        Me.Eway_Cancel_Remarks_Cbx.Text = "Cancelled the order"
        '
        'Label495
        '
        Me.Label495.AutoSize = True
        Me.Label495.Location = New System.Drawing.Point(14, 55)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(103, 16)
        Me.Label495.TabIndex = 496
        Me.Label495.Text = "cancel_remarks"
        '
        'Eway_Cancel_Reason_Cbx
        '
        Me.Eway_Cancel_Reason_Cbx.FormattingEnabled = True
        Me.Eway_Cancel_Reason_Cbx.Location = New System.Drawing.Point(107, 18)
        Me.Eway_Cancel_Reason_Cbx.Name = "Eway_Cancel_Reason_Cbx"
        Me.Eway_Cancel_Reason_Cbx.Size = New System.Drawing.Size(340, 24)
        Me.Eway_Cancel_Reason_Cbx.TabIndex = 495
        Me.Eway_Cancel_Reason_Cbx.Text = "Others"
        '
        'Label496
        '
        Me.Label496.AutoSize = True
        Me.Label496.Location = New System.Drawing.Point(14, 21)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(96, 16)
        Me.Label496.TabIndex = 494
        Me.Label496.Text = "cancel_reason"
        '
        'Cancel_Eway_Bill_Btn
        '
        Me.Cancel_Eway_Bill_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Cancel_Eway_Bill_Btn.Location = New System.Drawing.Point(13, 111)
        Me.Cancel_Eway_Bill_Btn.Name = "Cancel_Eway_Bill_Btn"
        Me.Cancel_Eway_Bill_Btn.Size = New System.Drawing.Size(143, 44)
        Me.Cancel_Eway_Bill_Btn.TabIndex = 493
        Me.Cancel_Eway_Bill_Btn.Text = "Cancel E Way Bill"
        Me.Cancel_Eway_Bill_Btn.UseVisualStyleBackColor = False
        '
        'Close_EwayEInv_Btn
        '
        Me.Close_EwayEInv_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Close_EwayEInv_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Close_EwayEInv_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Close_EwayEInv_Btn.ForeColor = System.Drawing.Color.White
        Me.Close_EwayEInv_Btn.Location = New System.Drawing.Point(0, 1)
        Me.Close_EwayEInv_Btn.Name = "Close_EwayEInv_Btn"
        Me.Close_EwayEInv_Btn.Size = New System.Drawing.Size(25, 25)
        Me.Close_EwayEInv_Btn.TabIndex = 430
        Me.Close_EwayEInv_Btn.Text = "X"
        Me.Close_EwayEInv_Btn.UseVisualStyleBackColor = False
        '
        'Eway_VehicleNo_DG
        '
        Me.Eway_VehicleNo_DG.BackgroundColor = System.Drawing.Color.White
        Me.Eway_VehicleNo_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Eway_VehicleNo_DG.ColumnHeadersVisible = False
        Me.Eway_VehicleNo_DG.GridColor = System.Drawing.Color.White
        Me.Eway_VehicleNo_DG.Location = New System.Drawing.Point(1217, 27)
        Me.Eway_VehicleNo_DG.Name = "Eway_VehicleNo_DG"
        Me.Eway_VehicleNo_DG.RowHeadersVisible = False
        Me.Eway_VehicleNo_DG.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Eway_VehicleNo_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Eway_VehicleNo_DG.Size = New System.Drawing.Size(157, 14)
        Me.Eway_VehicleNo_DG.TabIndex = 429
        '
        'TM_GroupBox
        '
        Me.TM_GroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TM_GroupBox.Controls.Add(Me.TM_DG)
        Me.TM_GroupBox.Controls.Add(Me.TM_Saved_DG)
        Me.TM_GroupBox.Controls.Add(Me.TM_Close_LB)
        Me.TM_GroupBox.Controls.Add(Me.TM_Remove_Btn)
        Me.TM_GroupBox.Controls.Add(Me.TM_Save_Btn)
    End Sub

End Class
