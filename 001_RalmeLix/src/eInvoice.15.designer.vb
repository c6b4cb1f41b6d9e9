Partial Class eInvoice
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eInvoice))
        Me.seller_location.Size = New System.Drawing.Size(147, 22)
        Me.seller_location.TabIndex = 19
        Me.ToolTip_ALL.SetToolTip(Me.seller_location, "City, Town, Village")
        '
        'seller_address2
        '
        Me.seller_address2.Location = New System.Drawing.Point(87, 140)
        Me.seller_address2.MaxLength = 100
        Me.seller_address2.Multiline = True
        Me.seller_address2.Name = "seller_address2"
        Me.seller_address2.Size = New System.Drawing.Size(376, 37)
        Me.seller_address2.TabIndex = 18
        Me.ToolTip_ALL.SetToolTip(Me.seller_address2, "Floor no., Name of the premises / building")
        '
        'seller_address1
        '
        Me.seller_address1.Location = New System.Drawing.Point(87, 95)
        Me.seller_address1.MaxLength = 100
        Me.seller_address1.Multiline = True
        Me.seller_address1.Name = "seller_address1"
        Me.seller_address1.Size = New System.Drawing.Size(376, 37)
        Me.seller_address1.TabIndex = 17
        Me.ToolTip_ALL.SetToolTip(Me.seller_address1, "Building / Flat no, Road / Street")
        '
        'Td_document_type
        '
        Me.Td_document_type.Enabled = False
        Me.Td_document_type.FormattingEnabled = True
        Me.Td_document_type.Items.AddRange(New Object() {"INV", "CRN", "DBN", "OTHER", "DELIVERY CHALLAN"})
        Me.Td_document_type.Location = New System.Drawing.Point(118, 19)
        Me.Td_document_type.MaxLength = 11
        Me.Td_document_type.Name = "Td_document_type"
        Me.Td_document_type.Size = New System.Drawing.Size(102, 24)
        Me.Td_document_type.TabIndex = 11
        Me.Td_document_type.Text = "INV"
        Me.ToolTip_ALL.SetToolTip(Me.Td_document_type, """Document Type: INV-INVOICE, CRN-CREDIT NOTE, DBN-DEBIT NOTE""")
        '
        'Td_supply_type
        '
        Me.Td_supply_type.FormattingEnabled = True
        Me.Td_supply_type.Items.AddRange(New Object() {"B2B", "SEZWP", "SEZWOP", "EXPWP", "EXPWOP", "DEXP"})
        Me.Td_supply_type.Location = New System.Drawing.Point(119, 19)
        Me.Td_supply_type.MaxLength = 10
        Me.Td_supply_type.Name = "Td_supply_type"
        Me.Td_supply_type.Size = New System.Drawing.Size(102, 24)
        Me.Td_supply_type.TabIndex = 1
        Me.Td_supply_type.Text = "B2B"
        Me.ToolTip_ALL.SetToolTip(Me.Td_supply_type, "Type of Supply: B2B Business to Business, SEZWP - With SEZ payment, SEZWOP - SEZ" &
        " without payment, EXPWP - Export With Payment, EXPWOP - Export without payment," &
        " DEXP - Deemed Export""")
        '
        'Td_ecommerce_gstin
        '
        Me.Td_ecommerce_gstin.FormattingEnabled = True
        Me.Td_ecommerce_gstin.Items.AddRange(New Object() {"N", "Y"})
        Me.Td_ecommerce_gstin.Location = New System.Drawing.Point(118, 108)
        Me.Td_ecommerce_gstin.Name = "Td_ecommerce_gstin"
        Me.Td_ecommerce_gstin.Size = New System.Drawing.Size(165, 24)
        Me.Td_ecommerce_gstin.TabIndex = 7
        Me.ToolTip_ALL.SetToolTip(Me.Td_ecommerce_gstin, "GSTIN of e-Commerce operator")
        '
        'Td_charge_type
        '
        Me.Td_charge_type.FormattingEnabled = True
        Me.Td_charge_type.Items.AddRange(New Object() {"N", "Y"})
        Me.Td_charge_type.Location = New System.Drawing.Point(120, 49)
        Me.Td_charge_type.MaxLength = 1
        Me.Td_charge_type.Name = "Td_charge_type"
        Me.Td_charge_type.Size = New System.Drawing.Size(102, 24)
        Me.Td_charge_type.TabIndex = 3
        Me.Td_charge_type.Text = "N"
        Me.ToolTip_ALL.SetToolTip(Me.Td_charge_type, "WHETHER the-Y- of liability payable Under the reverse charge ")
        '
        'Td_Igst_on_intra
        '
        Me.Td_Igst_on_intra.FormattingEnabled = True
        Me.Td_Igst_on_intra.Items.AddRange(New Object() {"N", "Y"})
        Me.Td_Igst_on_intra.Location = New System.Drawing.Point(120, 78)
        Me.Td_Igst_on_intra.MaxLength = 1
        Me.Td_Igst_on_intra.Name = "Td_Igst_on_intra"
        Me.Td_Igst_on_intra.Size = New System.Drawing.Size(102, 24)
        Me.Td_Igst_on_intra.TabIndex = 5
        Me.Td_Igst_on_intra.Text = "N"
        Me.ToolTip_ALL.SetToolTip(Me.Td_Igst_on_intra, "Y- indicates the supply is intra state but chargeable to IGST""")
        '
        'dispatch_location
        '
        Me.dispatch_location.Location = New System.Drawing.Point(99, 198)
        Me.dispatch_location.MaxLength = 50
        Me.dispatch_location.Name = "dispatch_location"
        Me.dispatch_location.Size = New System.Drawing.Size(147, 22)
        Me.dispatch_location.TabIndex = 19
        Me.ToolTip_ALL.SetToolTip(Me.dispatch_location, "City, Town, Village")
        '
        'dispatch_address2
        '
        Me.dispatch_address2.Location = New System.Drawing.Point(4, 174)
        Me.dispatch_address2.MaxLength = 100
        Me.dispatch_address2.Name = "dispatch_address2"
        Me.dispatch_address2.Size = New System.Drawing.Size(301, 22)
        Me.dispatch_address2.TabIndex = 18
        Me.ToolTip_ALL.SetToolTip(Me.dispatch_address2, "Floor no., Name of the premises / building")
        '
        'dispatch_address1
        '
        Me.dispatch_address1.Location = New System.Drawing.Point(4, 139)
        Me.dispatch_address1.MaxLength = 100
        Me.dispatch_address1.Name = "dispatch_address1"
        Me.dispatch_address1.Size = New System.Drawing.Size(301, 22)
        Me.dispatch_address1.TabIndex = 17
        Me.ToolTip_ALL.SetToolTip(Me.dispatch_address1, "Building / Flat no, Road / Street")
        '
        'ship_location
        '
        Me.ship_location.Location = New System.Drawing.Point(99, 198)
        Me.ship_location.MaxLength = 50
        Me.ship_location.Name = "ship_location"
        Me.ship_location.Size = New System.Drawing.Size(147, 22)
        Me.ship_location.TabIndex = 19
        Me.ToolTip_ALL.SetToolTip(Me.ship_location, "City, Town, Village")
        '
        'ship_address2
        '
        Me.ship_address2.Location = New System.Drawing.Point(4, 174)
        Me.ship_address2.MaxLength = 100
        Me.ship_address2.Name = "ship_address2"
        Me.ship_address2.Size = New System.Drawing.Size(301, 22)
        Me.ship_address2.TabIndex = 18
        Me.ToolTip_ALL.SetToolTip(Me.ship_address2, "Floor no., Name of the premises / building")
        '
        'ship_address1
        '
        Me.ship_address1.Location = New System.Drawing.Point(4, 139)
        Me.ship_address1.MaxLength = 100
        Me.ship_address1.Name = "ship_address1"
        Me.ship_address1.Size = New System.Drawing.Size(301, 22)
        Me.ship_address1.TabIndex = 17
        Me.ToolTip_ALL.SetToolTip(Me.ship_address1, "Building / Flat no, Road / Street")
        '
        'payment_outstanding_amount
        '
        Me.payment_outstanding_amount.Location = New System.Drawing.Point(113, 158)
        Me.payment_outstanding_amount.Name = "payment_outstanding_amount"
        Me.payment_outstanding_amount.Size = New System.Drawing.Size(99, 23)
        Me.payment_outstanding_amount.TabIndex = 12
        Me.ToolTip_ALL.SetToolTip(Me.payment_outstanding_amount, "That the Outstanding Amount Required To Be paid.""")
        '
        'payment_paid_balance_amount
        '
        Me.payment_paid_balance_amount.Location = New System.Drawing.Point(115, 51)
        Me.payment_paid_balance_amount.Name = "payment_paid_balance_amount"
        Me.payment_paid_balance_amount.Size = New System.Drawing.Size(93, 23)
        Me.payment_paid_balance_amount.TabIndex = 2
        Me.ToolTip_ALL.SetToolTip(Me.payment_paid_balance_amount, "The sum of Which Have Been Amount paid in advance")
        '
        'payment_bank_account_number
        '
        Me.payment_bank_account_number.Location = New System.Drawing.Point(115, 23)
        Me.payment_bank_account_number.Name = "payment_bank_account_number"
        Me.payment_bank_account_number.Size = New System.Drawing.Size(203, 23)
        Me.payment_bank_account_number.TabIndex = 0
        Me.ToolTip_ALL.SetToolTip(Me.payment_bank_account_number, "Bank account number of payee")
        '
        'Td_total_invoice_value_additional_currency
        '
        Me.Td_total_invoice_value_additional_currency.Location = New System.Drawing.Point(283, 391)
        Me.Td_total_invoice_value_additional_currency.MaxLength = 15
        Me.Td_total_invoice_value_additional_currency.Name = "Td_total_invoice_value_additional_currency"
        Me.Td_total_invoice_value_additional_currency.ReadOnly = True
        Me.Td_total_invoice_value_additional_currency.Size = New System.Drawing.Size(149, 22)
        Me.Td_total_invoice_value_additional_currency.TabIndex = 69
        Me.Td_total_invoice_value_additional_currency.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip_ALL.SetToolTip(Me.Td_total_invoice_value_additional_currency, "Vehicle number of the transport vehicle.")
        '
        'Td_total_other_charge
        '
        Me.Td_total_other_charge.Location = New System.Drawing.Point(283, 279)
        Me.Td_total_other_charge.MaxLength = 15
        Me.Td_total_other_charge.Name = "Td_total_other_charge"
        Me.Td_total_other_charge.ReadOnly = True
        Me.Td_total_other_charge.Size = New System.Drawing.Size(149, 22)
        Me.Td_total_other_charge.TabIndex = 65
        Me.Td_total_other_charge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip_ALL.SetToolTip(Me.Td_total_other_charge, "Vehicle number of the transport vehicle.")
        '
        'Td_total_discount
        '
        Me.Td_total_discount.Location = New System.Drawing.Point(283, 244)
        Me.Td_total_discount.MaxLength = 15
        Me.Td_total_discount.Name = "Td_total_discount"
        Me.Td_total_discount.ReadOnly = True
        Me.Td_total_discount.Size = New System.Drawing.Size(149, 22)
        Me.Td_total_discount.TabIndex = 63
        Me.Td_total_discount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip_ALL.SetToolTip(Me.Td_total_discount, "Vehicle number of the transport vehicle.")
        '
        'Td_total_invoice_value
        '
        Me.Td_total_invoice_value.Location = New System.Drawing.Point(283, 355)
        Me.Td_total_invoice_value.MaxLength = 15
        Me.Td_total_invoice_value.Name = "Td_total_invoice_value"
        Me.Td_total_invoice_value.ReadOnly = True
        Me.Td_total_invoice_value.Size = New System.Drawing.Size(149, 22)
        Me.Td_total_invoice_value.TabIndex = 61
        Me.Td_total_invoice_value.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip_ALL.SetToolTip(Me.Td_total_invoice_value, "Vehicle number of the transport vehicle.")
        '
        'Td_round_off_amount
        '
        Me.Td_round_off_amount.Location = New System.Drawing.Point(283, 314)
        Me.Td_round_off_amount.MaxLength = 15
        Me.Td_round_off_amount.Name = "Td_round_off_amount"
        Me.Td_round_off_amount.ReadOnly = True
        Me.Td_round_off_amount.Size = New System.Drawing.Size(149, 22)
        Me.Td_round_off_amount.TabIndex = 59
        Me.Td_round_off_amount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip_ALL.SetToolTip(Me.Td_round_off_amount, "Vehicle number of the transport vehicle.")
        '
        'Td_total_cess_value_of_state
        '
        Me.Td_total_cess_value_of_state.Location = New System.Drawing.Point(283, 205)
        Me.Td_total_cess_value_of_state.MaxLength = 15
        Me.Td_total_cess_value_of_state.Name = "Td_total_cess_value_of_state"
        Me.Td_total_cess_value_of_state.ReadOnly = True
        Me.Td_total_cess_value_of_state.Size = New System.Drawing.Size(149, 22)
        Me.Td_total_cess_value_of_state.TabIndex = 57
        Me.Td_total_cess_value_of_state.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip_ALL.SetToolTip(Me.Td_total_cess_value_of_state, "Vehicle number of the transport vehicle.")
        '
        'td_total_cess_value
        '
        Me.td_total_cess_value.Location = New System.Drawing.Point(283, 170)
        Me.td_total_cess_value.MaxLength = 15
        Me.td_total_cess_value.Name = "td_total_cess_value"
        Me.td_total_cess_value.ReadOnly = True
        Me.td_total_cess_value.Size = New System.Drawing.Size(149, 22)
        Me.td_total_cess_value.TabIndex = 55
        Me.td_total_cess_value.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip_ALL.SetToolTip(Me.td_total_cess_value, "Vehicle number of the transport vehicle.")
        '
        'Td_total_igst_value
        '
        Me.Td_total_igst_value.Location = New System.Drawing.Point(283, 133)
        Me.Td_total_igst_value.MaxLength = 15
        Me.Td_total_igst_value.Name = "Td_total_igst_value"
        Me.Td_total_igst_value.ReadOnly = True
        Me.Td_total_igst_value.Size = New System.Drawing.Size(149, 22)
        Me.Td_total_igst_value.TabIndex = 53
        Me.Td_total_igst_value.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip_ALL.SetToolTip(Me.Td_total_igst_value, "Vehicle number of the transport vehicle.")
        '
        'Td_total_sgst_value
        '
        Me.Td_total_sgst_value.Location = New System.Drawing.Point(283, 92)
        Me.Td_total_sgst_value.MaxLength = 15
        Me.Td_total_sgst_value.Name = "Td_total_sgst_value"
        Me.Td_total_sgst_value.ReadOnly = True
        Me.Td_total_sgst_value.Size = New System.Drawing.Size(149, 22)
        Me.Td_total_sgst_value.TabIndex = 51
        Me.Td_total_sgst_value.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip_ALL.SetToolTip(Me.Td_total_sgst_value, "Vehicle number of the transport vehicle.")
        '
        'Td_total_cgst_value
        '
        Me.Td_total_cgst_value.Location = New System.Drawing.Point(283, 58)
        Me.Td_total_cgst_value.MaxLength = 15
        Me.Td_total_cgst_value.Name = "Td_total_cgst_value"
        Me.Td_total_cgst_value.ReadOnly = True
        Me.Td_total_cgst_value.Size = New System.Drawing.Size(149, 22)
        Me.Td_total_cgst_value.TabIndex = 49
        Me.Td_total_cgst_value.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip_ALL.SetToolTip(Me.Td_total_cgst_value, "Vehicle number of the transport vehicle.")
        '
        'Td_total_assessable_value
        '
        Me.Td_total_assessable_value.Location = New System.Drawing.Point(283, 23)
        Me.Td_total_assessable_value.MaxLength = 15
        Me.Td_total_assessable_value.Name = "Td_total_assessable_value"
        Me.Td_total_assessable_value.ReadOnly = True
        Me.Td_total_assessable_value.Size = New System.Drawing.Size(149, 22)
        Me.Td_total_assessable_value.TabIndex = 47
        Me.Td_total_assessable_value.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip_ALL.SetToolTip(Me.Td_total_assessable_value, "Vehicle number of the transport vehicle.")
        '
        'CancelReason
        '
        Me.CancelReason.FormattingEnabled = True
        Me.CancelReason.Items.AddRange(New Object() {"1", "2"})
        Me.CancelReason.Location = New System.Drawing.Point(142, 98)
        Me.CancelReason.Name = "CancelReason"
        Me.CancelReason.Size = New System.Drawing.Size(49, 24)
        Me.CancelReason.TabIndex = 51
        Me.CancelReason.Text = "1"
        Me.ToolTip_ALL.SetToolTip(Me.CancelReason, "Cancellation Reason for E-Invoice" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 stands for Duplicate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 stands Data Entry Mistake")
        '
        'Transporter_Master
        '
        Me.Transporter_Master.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Transporter_Master.ForeColor = System.Drawing.Color.Red
        Me.Transporter_Master.Location = New System.Drawing.Point(138, 241)
        Me.Transporter_Master.Name = "Transporter_Master"
        Me.Transporter_Master.Size = New System.Drawing.Size(18, 23)
        Me.Transporter_Master.TabIndex = 435
        Me.Transporter_Master.Text = "M"
        Me.ToolTip_ALL.SetToolTip(Me.Transporter_Master, "Transporter Master")
        Me.Transporter_Master.UseVisualStyleBackColor = True
        '
        'TaxNA_NE_None_CBx
        '
        Me.TaxNA_NE_None_CBx.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TaxNA_NE_None_CBx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TaxNA_NE_None_CBx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxNA_NE_None_CBx.FormattingEnabled = True
        Me.TaxNA_NE_None_CBx.Items.AddRange(New Object() {"None", "NA-Not Applicable", "NE", "Zero Tax"})
        Me.TaxNA_NE_None_CBx.Location = New System.Drawing.Point(361, 1)
        Me.TaxNA_NE_None_CBx.Name = "TaxNA_NE_None_CBx"
        Me.TaxNA_NE_None_CBx.Size = New System.Drawing.Size(92, 23)
        Me.TaxNA_NE_None_CBx.TabIndex = 426
        Me.ToolTip_ALL.SetToolTip(Me.TaxNA_NE_None_CBx, "None")
        '
        'UserRefSave_TB
        '
        Me.UserRefSave_TB.Location = New System.Drawing.Point(99, 5)
        Me.UserRefSave_TB.MaxLength = 7
        Me.UserRefSave_TB.Name = "UserRefSave_TB"
        Me.UserRefSave_TB.Size = New System.Drawing.Size(69, 21)
        Me.UserRefSave_TB.TabIndex = 402
        Me.ToolTip_ALL.SetToolTip(Me.UserRefSave_TB, "Vehicle number of the transport vehicle.")
        '
        'EW_vehicle_type
        '
        Me.EW_vehicle_type.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EW_vehicle_type.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EW_vehicle_type.FormattingEnabled = True
        Me.EW_vehicle_type.Items.AddRange(New Object() {"O", "R"})
        Me.EW_vehicle_type.Location = New System.Drawing.Point(205, 217)
        Me.EW_vehicle_type.Name = "EW_vehicle_type"
        Me.EW_vehicle_type.Size = New System.Drawing.Size(66, 23)
        Me.EW_vehicle_type.TabIndex = 362
        Me.EW_vehicle_type.Text = "R"
        Me.ToolTip_ALL.SetToolTip(Me.EW_vehicle_type, "vehicleType whether ""O (Over Dimensional Cargo)"" or ""R (Regular)"". Based on this" &
        ", validity of E-waybill is determined.")
        '
        'EW_vehicle_number
        '
        Me.EW_vehicle_number.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EW_vehicle_number.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.EW_vehicle_number.Location = New System.Drawing.Point(206, 195)
        Me.EW_vehicle_number.Name = "EW_vehicle_number"
        Me.EW_vehicle_number.Size = New System.Drawing.Size(128, 21)
        Me.EW_vehicle_number.TabIndex = 360
        Me.ToolTip_ALL.SetToolTip(Me.EW_vehicle_number, "Vehicle number of the transport vehicle.")
        '
        'EW_transaction_type
        '
        Me.EW_transaction_type.FormattingEnabled = True
        Me.EW_transaction_type.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.EW_transaction_type.Location = New System.Drawing.Point(561, 41)
        Me.EW_transaction_type.Name = "EW_transaction_type"
        Me.EW_transaction_type.Size = New System.Drawing.Size(97, 23)
        Me.EW_transaction_type.TabIndex = 332
        Me.EW_transaction_type.Text = "1"
        Me.ToolTip_ALL.SetToolTip(Me.EW_transaction_type, resources.GetString("EW_transaction_type.ToolTip"))
        '
        'ItemNameSelect_CB
        '
        Me.ItemNameSelect_CB.FormattingEnabled = True
        Me.ItemNameSelect_CB.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ItemNameSelect_CB.Location = New System.Drawing.Point(265, 148)
        Me.ItemNameSelect_CB.Name = "ItemNameSelect_CB"
        Me.ItemNameSelect_CB.Size = New System.Drawing.Size(51, 23)
        Me.ItemNameSelect_CB.TabIndex = 473
        Me.ItemNameSelect_CB.Text = "1"
        Me.ToolTip_ALL.SetToolTip(Me.ItemNameSelect_CB, "vehicleType whether ""O (Over Dimensional Cargo)"" or ""R (Regular)"". Based on this" &
        ", validity of E-waybill is determined.")
        '
        'EW_location_code
        '
        Me.EW_location_code.Location = New System.Drawing.Point(116, 74)
        Me.EW_location_code.Name = "EW_location_code"
        Me.EW_location_code.Size = New System.Drawing.Size(103, 21)
        Me.EW_location_code.TabIndex = 370
        Me.ToolTip_ALL.SetToolTip(Me.EW_location_code, "Vehicle number of the transport vehicle.")
        '
        'EW_eway_bill_status
        '
        Me.EW_eway_bill_status.Location = New System.Drawing.Point(116, 112)
        Me.EW_eway_bill_status.Name = "EW_eway_bill_status"
        Me.EW_eway_bill_status.Size = New System.Drawing.Size(150, 21)
        Me.EW_eway_bill_status.TabIndex = 372
        Me.ToolTip_ALL.SetToolTip(Me.EW_eway_bill_status, "Vehicle number of the transport vehicle.")
        '
        'EW_auto_print
        '
        Me.EW_auto_print.FormattingEnabled = True
        Me.EW_auto_print.Items.AddRange(New Object() {"N", "Y"})
        Me.EW_auto_print.Location = New System.Drawing.Point(79, 153)
        Me.EW_auto_print.Name = "EW_auto_print"
        Me.EW_auto_print.Size = New System.Drawing.Size(51, 23)
        Me.EW_auto_print.TabIndex = 374
        Me.EW_auto_print.Text = "Y"
        Me.ToolTip_ALL.SetToolTip(Me.EW_auto_print, "vehicleType whether ""O (Over Dimensional Cargo)"" or ""R (Regular)"". Based on this" &
        ", validity of E-waybill is determined.")
        '
        'EW_user_ref
        '
        Me.EW_user_ref.Location = New System.Drawing.Point(78, 190)
        Me.EW_user_ref.Name = "EW_user_ref"
        Me.EW_user_ref.Size = New System.Drawing.Size(154, 21)
        Me.EW_user_ref.TabIndex = 368
        Me.ToolTip_ALL.SetToolTip(Me.EW_user_ref, "Vehicle number of the transport vehicle.")
        '
        'EW_email
        '
        Me.EW_email.Location = New System.Drawing.Point(79, 226)
        Me.EW_email.Name = "EW_email"
        Me.EW_email.Size = New System.Drawing.Size(187, 21)
        Me.EW_email.TabIndex = 376
        Me.ToolTip_ALL.SetToolTip(Me.EW_email, "Vehicle number of the transport vehicle.")
        '
        'VBrowser
        '
        Me.VBrowser.Location = New System.Drawing.Point(0, 0)
        Me.VBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.VBrowser.Name = "VBrowser"
        Me.VBrowser.Size = New System.Drawing.Size(463, 420)
        Me.VBrowser.TabIndex = 520
        '
        'PrintView_Panel
        '
        Me.PrintView_Panel.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.PrintView_Panel.Controls.Add(Me.PrintView_Close_Btn)
        Me.PrintView_Panel.Controls.Add(Me.VBrowser)
        Me.PrintView_Panel.Location = New System.Drawing.Point(454, -2)
        Me.PrintView_Panel.Name = "PrintView_Panel"
        Me.PrintView_Panel.Size = New System.Drawing.Size(103, 49)
        Me.PrintView_Panel.TabIndex = 521
        Me.PrintView_Panel.Visible = False
        '
        'PrintView_Close_Btn
        '
        Me.PrintView_Close_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PrintView_Close_Btn.Font = New System.Drawing.Font("Microsoft Tai Le", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintView_Close_Btn.Location = New System.Drawing.Point(-1, -1)
        Me.PrintView_Close_Btn.Name = "PrintView_Close_Btn"
        Me.PrintView_Close_Btn.Size = New System.Drawing.Size(25, 25)
        Me.PrintView_Close_Btn.TabIndex = 521
        Me.PrintView_Close_Btn.Text = "X"
        Me.PrintView_Close_Btn.UseVisualStyleBackColor = False
        '
        'Goto_ListBox
        '
        Me.Goto_ListBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Goto_ListBox.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Goto_ListBox.ForeColor = System.Drawing.Color.Black
        Me.Goto_ListBox.FormattingEnabled = True
        Me.Goto_ListBox.ItemHeight = 15
        Me.Goto_ListBox.Location = New System.Drawing.Point(778, 13)
        Me.Goto_ListBox.Name = "Goto_ListBox"
        Me.Goto_ListBox.Size = New System.Drawing.Size(65, 19)
        Me.Goto_ListBox.TabIndex = 524
        Me.Goto_ListBox.Visible = False
        '
        'Other_Details_TabControl
        '
        Me.Other_Details_TabControl.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.Other_Details_TabControl.Controls.Add(Me.TabPage20)
        Me.Other_Details_TabControl.Controls.Add(Me.Transaction_TabPage)
        Me.Other_Details_TabControl.Controls.Add(Me.TabPage43)
        Me.Other_Details_TabControl.Controls.Add(Me.TabPage33)
        Me.Other_Details_TabControl.Controls.Add(Me.TabPage44)
        Me.Other_Details_TabControl.Controls.Add(Me.TabPage45)
        Me.Other_Details_TabControl.Controls.Add(Me.TabPage46)
        Me.Other_Details_TabControl.Controls.Add(Me.TabPage47)
        Me.Other_Details_TabControl.Controls.Add(Me.TabPage51)
        Me.Other_Details_TabControl.Location = New System.Drawing.Point(83, 40)
        Me.Other_Details_TabControl.Multiline = True
        Me.Other_Details_TabControl.Name = "Other_Details_TabControl"
        Me.Other_Details_TabControl.SelectedIndex = 0
        Me.Other_Details_TabControl.Size = New System.Drawing.Size(1060, 744)
        Me.Other_Details_TabControl.TabIndex = 1
        Me.Other_Details_TabControl.Visible = False
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.EWayBILL_TabControl)
        Me.TabPage20.Location = New System.Drawing.Point(4, 28)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(1052, 712)
        Me.TabPage20.TabIndex = 8
        Me.TabPage20.Text = "         E Invoice"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'EWayBILL_TabControl
        '
        Me.EWayBILL_TabControl.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.EWayBILL_TabControl.Controls.Add(Me.TabPage52)
        Me.EWayBILL_TabControl.Controls.Add(Me.TabPage53)
        Me.EWayBILL_TabControl.Controls.Add(Me.TabPage54)
        Me.EWayBILL_TabControl.Location = New System.Drawing.Point(54, 8)
        Me.EWayBILL_TabControl.Multiline = True
        Me.EWayBILL_TabControl.Name = "EWayBILL_TabControl"
        Me.EWayBILL_TabControl.SelectedIndex = 0
        Me.EWayBILL_TabControl.Size = New System.Drawing.Size(1008, 621)
        Me.EWayBILL_TabControl.TabIndex = 0
        '
        'TabPage52
        '
        Me.TabPage52.BackColor = System.Drawing.Color.Yellow
        Me.TabPage52.Controls.Add(Me.Einv_Irn_Group)
        Me.TabPage52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage52.Location = New System.Drawing.Point(25, 4)
        Me.TabPage52.Name = "TabPage52"
        Me.TabPage52.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage52.Size = New System.Drawing.Size(979, 613)
        Me.TabPage52.TabIndex = 0
        Me.TabPage52.Text = "E - INVOICE"
        '
        'Einv_Irn_Group
        '
        Me.Einv_Irn_Group.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.Einv_Irn_Group.Controls.Add(Me.irnEwcancel_Label)
        Me.Einv_Irn_Group.Controls.Add(Me.Irn_EwayBill_Cancel)
        Me.Einv_Irn_Group.Controls.Add(Me.EEEPanel3)
        Me.Einv_Irn_Group.Controls.Add(Me.Convert_to_E_Invoice)
        Me.Einv_Irn_Group.Controls.Add(Me.EINV_DetailsEwb)
        Me.Einv_Irn_Group.Controls.Add(Me.Cancel_Panel)
        Me.Einv_Irn_Group.Controls.Add(Me.EINV_SignedInvoice_RT)
        Me.Einv_Irn_Group.Controls.Add(Me.Download_E_Inv_Eway_Btn)
        Me.Einv_Irn_Group.Controls.Add(Me.Download_E_WayBill_Btn)
        Me.Einv_Irn_Group.Controls.Add(Me.Download_QRCodeUrl_Btn)
        Me.Einv_Irn_Group.Controls.Add(Me.Download_E_Invoice_Btn)
        Me.Einv_Irn_Group.Controls.Add(Me.EINV_EwbValidTill)
        Me.Einv_Irn_Group.Controls.Add(Me.Label408)
        Me.Einv_Irn_Group.Controls.Add(Me.EINV_EwbDt)
        Me.Einv_Irn_Group.Controls.Add(Me.Label406)
        Me.Einv_Irn_Group.Controls.Add(Me.EINV_EwbNo)
        Me.Einv_Irn_Group.Controls.Add(Me.Label407)
        Me.Einv_Irn_Group.Controls.Add(Me.EINV_AckDt)
        Me.Einv_Irn_Group.Controls.Add(Me.Label405)
        Me.Einv_Irn_Group.Controls.Add(Me.EINV_AckNo)
        Me.Einv_Irn_Group.Controls.Add(Me.Label404)
        Me.Einv_Irn_Group.Controls.Add(Me.EINV_SignedQrcode_RT)
        Me.Einv_Irn_Group.Controls.Add(Me.Label299)
        Me.Einv_Irn_Group.Controls.Add(Me.EINV_IRN_RT)
        Me.Einv_Irn_Group.Controls.Add(Me.Label300)
        Me.Einv_Irn_Group.Controls.Add(Me.Label301)
        Me.Einv_Irn_Group.Location = New System.Drawing.Point(30, 6)
        Me.Einv_Irn_Group.Name = "Einv_Irn_Group"
        Me.Einv_Irn_Group.Size = New System.Drawing.Size(953, 576)
        Me.Einv_Irn_Group.TabIndex = 482
        Me.Einv_Irn_Group.TabStop = False
        Me.Einv_Irn_Group.Text = "E-Invoice"
        '
        'EEEPanel3
        '
        Me.EEEPanel3.Controls.Add(Me.Label489)
        Me.EEEPanel3.Controls.Add(Me.TokenType2_LB)
        Me.EEEPanel3.Controls.Add(Me.Label491)
        Me.EEEPanel3.Controls.Add(Me.TokenExp_LB)
        Me.EEEPanel3.Controls.Add(Me.HHPanel)
        Me.EEEPanel3.Controls.Add(Me.GSP_Provider_CB)
        Me.EEEPanel3.Controls.Add(Me.EINV_Error_RT)
        Me.EEEPanel3.Controls.Add(Me.ErrLabel)
        Me.EEEPanel3.Controls.Add(Me.EINV_requestId)
        Me.EEEPanel3.Controls.Add(Me.Label411)
        Me.EEEPanel3.Location = New System.Drawing.Point(10, 383)
        Me.EEEPanel3.Name = "EEEPanel3"
        Me.EEEPanel3.Size = New System.Drawing.Size(745, 182)
        Me.EEEPanel3.TabIndex = 499
        Me.EEEPanel3.Visible = False
        '
        'Label489
        '
        Me.Label489.AutoSize = True
        Me.Label489.Location = New System.Drawing.Point(128, 84)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(81, 16)
        Me.Label489.TabIndex = 493
        Me.Label489.Text = "Token Type"
        '
        'TokenType2_LB
        '
        Me.TokenType2_LB.AutoSize = True
        Me.TokenType2_LB.Location = New System.Drawing.Point(213, 84)
        Me.TokenType2_LB.Name = "TokenType2_LB"
        Me.TokenType2_LB.Size = New System.Drawing.Size(25, 16)
        Me.TokenType2_LB.TabIndex = 492
        Me.TokenType2_LB.Text = "TT"
        '
        'Label491
        '
        Me.Label491.AutoSize = True
        Me.Label491.Location = New System.Drawing.Point(125, 62)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(45, 16)
        Me.Label491.TabIndex = 491
        Me.Label491.Text = "Expire"
        '
        'TokenExp_LB
        '
        Me.TokenExp_LB.AutoSize = True
        Me.TokenExp_LB.Location = New System.Drawing.Point(173, 64)
        Me.TokenExp_LB.Name = "TokenExp_LB"
        Me.TokenExp_LB.Size = New System.Drawing.Size(24, 16)
        Me.TokenExp_LB.TabIndex = 490
        Me.TokenExp_LB.Text = "EX"
        '
        'HHPanel
        '
        Me.HHPanel.Controls.Add(Me.Label485)
        Me.HHPanel.Controls.Add(Me.Ew_EWay_RT)
        Me.HHPanel.Controls.Add(Me.Label483)
        Me.HHPanel.Controls.Add(Me.Ew_Inv_Way_RT)
        Me.HHPanel.Controls.Add(Me.EINV_EinvoicePdf)
        Me.HHPanel.Controls.Add(Me.Label410)
        Me.HHPanel.Controls.Add(Me.EINV_QRCodeUrl)
        Me.HHPanel.Controls.Add(Me.Label409)
        Me.HHPanel.Location = New System.Drawing.Point(368, 91)
        Me.HHPanel.Name = "HHPanel"
        Me.HHPanel.Size = New System.Drawing.Size(293, 83)
        Me.HHPanel.TabIndex = 489
        Me.HHPanel.Visible = False
        '
        'Label485
        '
        Me.Label485.AutoSize = True
        Me.Label485.Location = New System.Drawing.Point(8, 4)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(62, 16)
        Me.Label485.TabIndex = 488
        Me.Label485.Text = "EWayBill"
        '
        'Ew_EWay_RT
        '
        Me.Ew_EWay_RT.Font = New System.Drawing.Font("Imprint MT Shadow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ew_EWay_RT.Location = New System.Drawing.Point(10, 26)
        Me.Ew_EWay_RT.Name = "Ew_EWay_RT"
        Me.Ew_EWay_RT.Size = New System.Drawing.Size(62, 27)
        Me.Ew_EWay_RT.TabIndex = 487
        Me.Ew_EWay_RT.Text = "1"
        '
        'Label483
        '
        Me.Label483.AutoSize = True
        Me.Label483.Location = New System.Drawing.Point(217, 0)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(66, 16)
        Me.Label483.TabIndex = 486
        Me.Label483.Text = "EinvEway"
        '
        'Ew_Inv_Way_RT
        '
        Me.Ew_Inv_Way_RT.Font = New System.Drawing.Font("Imprint MT Shadow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ew_Inv_Way_RT.Location = New System.Drawing.Point(219, 22)
        Me.Ew_Inv_Way_RT.Name = "Ew_Inv_Way_RT"
        Me.Ew_Inv_Way_RT.Size = New System.Drawing.Size(62, 40)
        Me.Ew_Inv_Way_RT.TabIndex = 315
        Me.Ew_Inv_Way_RT.Text = "1"
        '
        'Label410
        '
        Me.Label410.AutoSize = True
        Me.Label410.Location = New System.Drawing.Point(139, 2)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(79, 16)
        Me.Label410.TabIndex = 58
        Me.Label410.Text = "EinvoicePdf"
        '
        'Label409
        '
        Me.Label409.AutoSize = True
        Me.Label409.Location = New System.Drawing.Point(77, 4)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(77, 16)
        Me.Label409.TabIndex = 56
        Me.Label409.Text = "QRCodeUrl"
        '
        'GSP_Provider_CB
        '
        Me.GSP_Provider_CB.Enabled = False
        Me.GSP_Provider_CB.FormattingEnabled = True
        Me.GSP_Provider_CB.Location = New System.Drawing.Point(29, 80)
        Me.GSP_Provider_CB.Name = "GSP_Provider_CB"
        Me.GSP_Provider_CB.Size = New System.Drawing.Size(79, 24)
        Me.GSP_Provider_CB.TabIndex = 483
        Me.GSP_Provider_CB.Text = "MASTER"
        '
        'EINV_Error_RT
        '
        Me.EINV_Error_RT.Location = New System.Drawing.Point(371, 27)
        Me.EINV_Error_RT.Name = "EINV_Error_RT"
        Me.EINV_Error_RT.ReadOnly = True
        Me.EINV_Error_RT.Size = New System.Drawing.Size(261, 51)
        Me.EINV_Error_RT.TabIndex = 66
        Me.EINV_Error_RT.Text = ""
        '
        'ErrLabel
        '
        Me.ErrLabel.AutoSize = True
        Me.ErrLabel.Location = New System.Drawing.Point(332, 25)
        Me.ErrLabel.Name = "ErrLabel"
        Me.ErrLabel.Size = New System.Drawing.Size(36, 16)
        Me.ErrLabel.TabIndex = 62
        Me.ErrLabel.Text = "Error"
        '
        'Label411
        '
        Me.Label411.AutoSize = True
        Me.Label411.Location = New System.Drawing.Point(17, 34)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(63, 16)
        Me.Label411.TabIndex = 60
        Me.Label411.Text = "requestId"
        '
        'Convert_to_E_Invoice
        '
        Me.Convert_to_E_Invoice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Convert_to_E_Invoice.Location = New System.Drawing.Point(542, 17)
        Me.Convert_to_E_Invoice.Name = "Convert_to_E_Invoice"
        Me.Convert_to_E_Invoice.Size = New System.Drawing.Size(120, 50)
        Me.Convert_to_E_Invoice.TabIndex = 483
        Me.Convert_to_E_Invoice.Text = "Convert to E-Invoice"
        Me.Convert_to_E_Invoice.UseVisualStyleBackColor = False
        '
        'EINV_DetailsEwb
        '
        Me.EINV_DetailsEwb.AutoSize = True
        Me.EINV_DetailsEwb.Location = New System.Drawing.Point(351, 243)
        Me.EINV_DetailsEwb.Name = "EINV_DetailsEwb"
        Me.EINV_DetailsEwb.Size = New System.Drawing.Size(154, 20)
        Me.EINV_DetailsEwb.TabIndex = 498
        Me.EINV_DetailsEwb.Text = "Eway Bill Details Print"
        Me.EINV_DetailsEwb.UseVisualStyleBackColor = True
        '
        'Cancel_Panel
        '
        Me.Cancel_Panel.BackColor = System.Drawing.Color.Red
        Me.Cancel_Panel.Controls.Add(Me.IRN_Cancelled_DateTime_TB)
        Me.Cancel_Panel.Controls.Add(Me.Label494)
        Me.Cancel_Panel.Location = New System.Drawing.Point(620, 180)
        Me.Cancel_Panel.Name = "Cancel_Panel"
        Me.Cancel_Panel.Size = New System.Drawing.Size(187, 81)
        Me.Cancel_Panel.TabIndex = 496
        Me.Cancel_Panel.Visible = False
        '
        'Label494
        '
        Me.Label494.AutoSize = True
        Me.Label494.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label494.ForeColor = System.Drawing.Color.White
        Me.Label494.Location = New System.Drawing.Point(30, 6)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(118, 20)
        Me.Label494.TabIndex = 494
        Me.Label494.Text = "Cancel Dated"
        '
        'EINV_SignedInvoice_RT
        '
        Me.EINV_SignedInvoice_RT.Location = New System.Drawing.Point(89, 124)
        Me.EINV_SignedInvoice_RT.Name = "EINV_SignedInvoice_RT"
        Me.EINV_SignedInvoice_RT.ReadOnly = True
        Me.EINV_SignedInvoice_RT.Size = New System.Drawing.Size(275, 41)
        Me.EINV_SignedInvoice_RT.TabIndex = 3
        Me.EINV_SignedInvoice_RT.Text = ""
        '
        'Download_E_Inv_Eway_Btn
        '
        Me.Download_E_Inv_Eway_Btn.BackColor = System.Drawing.Color.Cyan
        Me.Download_E_Inv_Eway_Btn.Location = New System.Drawing.Point(2, 17)
        Me.Download_E_Inv_Eway_Btn.Name = "Download_E_Inv_Eway_Btn"
        Me.Download_E_Inv_Eway_Btn.Size = New System.Drawing.Size(120, 50)
        Me.Download_E_Inv_Eway_Btn.TabIndex = 485
        Me.Download_E_Inv_Eway_Btn.Text = " E-Invoice  with Eway Bill"
        Me.Download_E_Inv_Eway_Btn.UseVisualStyleBackColor = False
        '
        'Download_E_WayBill_Btn
        '
        Me.Download_E_WayBill_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Download_E_WayBill_Btn.Location = New System.Drawing.Point(272, 17)
        Me.Download_E_WayBill_Btn.Name = "Download_E_WayBill_Btn"
        Me.Download_E_WayBill_Btn.Size = New System.Drawing.Size(120, 50)
        Me.Download_E_WayBill_Btn.TabIndex = 484
        Me.Download_E_WayBill_Btn.Text = "Download E-Way Bill"
        Me.Download_E_WayBill_Btn.UseVisualStyleBackColor = False
        '
        'Download_QRCodeUrl_Btn
        '
        Me.Download_QRCodeUrl_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Download_QRCodeUrl_Btn.Location = New System.Drawing.Point(407, 17)
        Me.Download_QRCodeUrl_Btn.Name = "Download_QRCodeUrl_Btn"
        Me.Download_QRCodeUrl_Btn.Size = New System.Drawing.Size(120, 50)
        Me.Download_QRCodeUrl_Btn.TabIndex = 67
        Me.Download_QRCodeUrl_Btn.Text = "QR Code"
        Me.Download_QRCodeUrl_Btn.UseVisualStyleBackColor = False
        '
        'Download_E_Invoice_Btn
        '
        Me.Download_E_Invoice_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Download_E_Invoice_Btn.Location = New System.Drawing.Point(137, 17)
        Me.Download_E_Invoice_Btn.Name = "Download_E_Invoice_Btn"
        Me.Download_E_Invoice_Btn.Size = New System.Drawing.Size(120, 50)
        Me.Download_E_Invoice_Btn.TabIndex = 65
        Me.Download_E_Invoice_Btn.Text = "Download E-Invoice PDF"
        Me.Download_E_Invoice_Btn.UseVisualStyleBackColor = False
        '
        'Label408
        '
        Me.Label408.AutoSize = True
        Me.Label408.Location = New System.Drawing.Point(5, 247)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(82, 16)
        Me.Label408.TabIndex = 54
        Me.Label408.Text = "EwbValidTill"
        '
        'Label406
        '
        Me.Label406.AutoSize = True
        Me.Label406.Location = New System.Drawing.Point(344, 211)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(46, 16)
        Me.Label406.TabIndex = 52
        Me.Label406.Text = "EwbDt"
        '
        'Label407
        '
        Me.Label407.AutoSize = True
        Me.Label407.Location = New System.Drawing.Point(6, 211)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(51, 16)
        Me.Label407.TabIndex = 50
        Me.Label407.Text = "EwbNo"
        '
        'Label405
        '
        Me.Label405.AutoSize = True
        Me.Label405.Location = New System.Drawing.Point(340, 180)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(43, 16)
        Me.Label405.TabIndex = 48
        Me.Label405.Text = "AckDt"
        '
        'Label404
        '
        Me.Label404.AutoSize = True
        Me.Label404.Location = New System.Drawing.Point(9, 181)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(48, 16)
        Me.Label404.TabIndex = 46
        Me.Label404.Text = "AckNo"
        '
        'EINV_SignedQrcode_RT
        '
        Me.EINV_SignedQrcode_RT.Location = New System.Drawing.Point(474, 127)
        Me.EINV_SignedQrcode_RT.Name = "EINV_SignedQrcode_RT"
        Me.EINV_SignedQrcode_RT.ReadOnly = True
        Me.EINV_SignedQrcode_RT.Size = New System.Drawing.Size(388, 38)
        Me.EINV_SignedQrcode_RT.TabIndex = 5
        Me.EINV_SignedQrcode_RT.Text = ""
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Location = New System.Drawing.Point(6, 88)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(51, 16)
        Me.Label299.TabIndex = 0
        Me.Label299.Text = "IRN No"
        '
        'EINV_IRN_RT
        '
        Me.EINV_IRN_RT.Location = New System.Drawing.Point(88, 83)
        Me.EINV_IRN_RT.Name = "EINV_IRN_RT"
        Me.EINV_IRN_RT.ReadOnly = True
        Me.EINV_IRN_RT.Size = New System.Drawing.Size(775, 36)
        Me.EINV_IRN_RT.TabIndex = 4
        Me.EINV_IRN_RT.Text = ""
        '
        'Label300
        '
        Me.Label300.Location = New System.Drawing.Point(4, 124)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(77, 46)
        Me.Label300.TabIndex = 1
        Me.Label300.Text = "Signed Invoice"
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Location = New System.Drawing.Point(370, 129)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(103, 16)
        Me.Label301.TabIndex = 2
        Me.Label301.Text = "SignedQRCode"
        '
        'TabPage53
        '
        Me.TabPage53.BackColor = System.Drawing.Color.Aqua
        Me.TabPage53.Controls.Add(Me.Ewb_Inv_Group)
        Me.TabPage53.Location = New System.Drawing.Point(25, 4)
        Me.TabPage53.Name = "TabPage53"
        Me.TabPage53.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage53.Size = New System.Drawing.Size(979, 613)
        Me.TabPage53.TabIndex = 1
        Me.TabPage53.Text = "IRN- E Way BILL"
        '
        'Ewb_Inv_Group
        '
        Me.Ewb_Inv_Group.Controls.Add(Me.Get_DG_EINV_TransporterName_Btn)
        Me.Ewb_Inv_Group.Controls.Add(Me.Get_EINV_TransporterName_Btn)
        Me.Ewb_Inv_Group.Controls.Add(Me.EwInv_transporter_name)
        Me.Ewb_Inv_Group.Controls.Add(Me.EwInv_transporter_id)
        Me.Ewb_Inv_Group.Controls.Add(Me.EwayforIrn_Load_Btn)
        Me.Ewb_Inv_Group.Controls.Add(Me.AT_EwayIrn_LB)
        Me.Ewb_Inv_Group.Controls.Add(Me.Label484)
        Me.Ewb_Inv_Group.Controls.Add(Me.EWB_Enabe_CB)
        Me.Ewb_Inv_Group.Controls.Add(Me.EwInv_transporter_document_date_DTP)
        Me.Ewb_Inv_Group.Controls.Add(Me.Generate_EwayBill_IRN_Btn)
        Me.Ewb_Inv_Group.Controls.Add(Me.EwInv_vehicle_type)
        Me.Ewb_Inv_Group.Controls.Add(Me.Label391)
        Me.Ewb_Inv_Group.Controls.Add(Me.Label390)
        Me.Ewb_Inv_Group.Controls.Add(Me.EwInv_vehicle_number)
        Me.Ewb_Inv_Group.Controls.Add(Me.Label389)
        Me.Ewb_Inv_Group.Controls.Add(Me.Label388)
        Me.Ewb_Inv_Group.Controls.Add(Me.EwInv_transporter_document_number)
        Me.Ewb_Inv_Group.Controls.Add(Me.Label387)
        Me.Ewb_Inv_Group.Controls.Add(Me.EwInv_transportation_mode_CB)
        Me.Ewb_Inv_Group.Controls.Add(Me.EwInv_transportation_distance)
        Me.Ewb_Inv_Group.Controls.Add(Me.Label386)
        Me.Ewb_Inv_Group.Controls.Add(Me.EwInv_transportation_mode)
        Me.Ewb_Inv_Group.Controls.Add(Me.Label385)
        Me.Ewb_Inv_Group.Controls.Add(Me.Label373)
        Me.Ewb_Inv_Group.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ewb_Inv_Group.Location = New System.Drawing.Point(5, 0)
        Me.Ewb_Inv_Group.Name = "Ewb_Inv_Group"
        Me.Ewb_Inv_Group.Size = New System.Drawing.Size(926, 515)
        Me.Ewb_Inv_Group.TabIndex = 50
        Me.Ewb_Inv_Group.TabStop = False
        Me.Ewb_Inv_Group.Text = "E-WAY BILL"
        '
        'Get_DG_EINV_TransporterName_Btn
        '
        Me.Get_DG_EINV_TransporterName_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Get_DG_EINV_TransporterName_Btn.ForeColor = System.Drawing.Color.Red
        Me.Get_DG_EINV_TransporterName_Btn.Location = New System.Drawing.Point(138, 250)
        Me.Get_DG_EINV_TransporterName_Btn.Name = "Get_DG_EINV_TransporterName_Btn"
        Me.Get_DG_EINV_TransporterName_Btn.Size = New System.Drawing.Size(18, 23)
        Me.Get_DG_EINV_TransporterName_Btn.TabIndex = 435
        Me.Get_DG_EINV_TransporterName_Btn.Text = "M"
        Me.Get_DG_EINV_TransporterName_Btn.UseVisualStyleBackColor = True
        '
        'Get_EINV_TransporterName_Btn
        '
        Me.Get_EINV_TransporterName_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Get_EINV_TransporterName_Btn.ForeColor = System.Drawing.Color.Red
        Me.Get_EINV_TransporterName_Btn.Location = New System.Drawing.Point(165, 250)
        Me.Get_EINV_TransporterName_Btn.Name = "Get_EINV_TransporterName_Btn"
        Me.Get_EINV_TransporterName_Btn.Size = New System.Drawing.Size(18, 23)
        Me.Get_EINV_TransporterName_Btn.TabIndex = 434
        Me.Get_EINV_TransporterName_Btn.Text = "?"
        Me.Get_EINV_TransporterName_Btn.UseVisualStyleBackColor = True
        '
        'EwInv_transporter_name
        '
        Me.EwInv_transporter_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EwInv_transporter_name.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EwInv_transporter_name.FormattingEnabled = True
        Me.EwInv_transporter_name.Location = New System.Drawing.Point(199, 286)
        Me.EwInv_transporter_name.Name = "EwInv_transporter_name"
        Me.EwInv_transporter_name.Size = New System.Drawing.Size(275, 28)
        Me.EwInv_transporter_name.TabIndex = 433
        '
        'EwInv_transporter_id
        '
        Me.EwInv_transporter_id.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EwInv_transporter_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EwInv_transporter_id.FormattingEnabled = True
        Me.EwInv_transporter_id.Location = New System.Drawing.Point(200, 248)
        Me.EwInv_transporter_id.Name = "EwInv_transporter_id"
        Me.EwInv_transporter_id.Size = New System.Drawing.Size(275, 28)
        Me.EwInv_transporter_id.TabIndex = 432
        Me.EwInv_transporter_id.Tag = " ""transporter_id"": ""05AAABB0639G1Z8"","
        '
        'EwayforIrn_Load_Btn
        '
        Me.EwayforIrn_Load_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EwayforIrn_Load_Btn.Location = New System.Drawing.Point(194, 29)
        Me.EwayforIrn_Load_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.EwayforIrn_Load_Btn.Name = "EwayforIrn_Load_Btn"
        Me.EwayforIrn_Load_Btn.Size = New System.Drawing.Size(120, 50)
        Me.EwayforIrn_Load_Btn.TabIndex = 314
        Me.EwayforIrn_Load_Btn.Tag = "New"
        Me.EwayforIrn_Load_Btn.Text = "Load Data"
        Me.EwayforIrn_Load_Btn.UseVisualStyleBackColor = True
        '
        'AT_EwayIrn_LB
        '
        Me.AT_EwayIrn_LB.AutoSize = True
        Me.AT_EwayIrn_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AT_EwayIrn_LB.Location = New System.Drawing.Point(112, 108)
        Me.AT_EwayIrn_LB.Name = "AT_EwayIrn_LB"
        Me.AT_EwayIrn_LB.Size = New System.Drawing.Size(29, 20)
        Me.AT_EwayIrn_LB.TabIndex = 313
        Me.AT_EwayIrn_LB.Text = "AT"
        '
        'Label484
        '
        Me.Label484.AutoSize = True
        Me.Label484.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label484.Location = New System.Drawing.Point(15, 107)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(105, 20)
        Me.Label484.TabIndex = 312
        Me.Label484.Text = "AccessToken"
        '
        'EWB_Enabe_CB
        '
        Me.EWB_Enabe_CB.AutoSize = True
        Me.EWB_Enabe_CB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EWB_Enabe_CB.Location = New System.Drawing.Point(199, 432)
        Me.EWB_Enabe_CB.Name = "EWB_Enabe_CB"
        Me.EWB_Enabe_CB.Size = New System.Drawing.Size(146, 24)
        Me.EWB_Enabe_CB.TabIndex = 51
        Me.EWB_Enabe_CB.Text = "Eway Bill Include"
        Me.EWB_Enabe_CB.UseVisualStyleBackColor = True
        Me.EWB_Enabe_CB.Visible = False
        '
        'EwInv_transporter_document_date_DTP
        '
        Me.EwInv_transporter_document_date_DTP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EwInv_transporter_document_date_DTP.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EwInv_transporter_document_date_DTP.Location = New System.Drawing.Point(199, 362)
        Me.EwInv_transporter_document_date_DTP.Name = "EwInv_transporter_document_date_DTP"
        Me.EwInv_transporter_document_date_DTP.Size = New System.Drawing.Size(105, 26)
        Me.EwInv_transporter_document_date_DTP.TabIndex = 50
        Me.EwInv_transporter_document_date_DTP.TabStop = False
        '
        'Generate_EwayBill_IRN_Btn
        '
        Me.Generate_EwayBill_IRN_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Generate_EwayBill_IRN_Btn.Location = New System.Drawing.Point(19, 29)
        Me.Generate_EwayBill_IRN_Btn.Name = "Generate_EwayBill_IRN_Btn"
        Me.Generate_EwayBill_IRN_Btn.Size = New System.Drawing.Size(153, 50)
        Me.Generate_EwayBill_IRN_Btn.TabIndex = 51
        Me.Generate_EwayBill_IRN_Btn.Text = "Generate E-waybill Against IRN"
        Me.Generate_EwayBill_IRN_Btn.UseVisualStyleBackColor = True
        '
        'Label391
        '
        Me.Label391.AutoSize = True
        Me.Label391.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label391.Location = New System.Drawing.Point(271, 173)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(99, 20)
        Me.Label391.TabIndex = 48
        Me.Label391.Text = "Vehicle Type"
        '
        'Label390
        '
        Me.Label390.AutoSize = True
        Me.Label390.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label390.Location = New System.Drawing.Point(15, 364)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(123, 20)
        Me.Label390.TabIndex = 46
        Me.Label390.Text = "Tranport Doc Dt"
        '
        'Label389
        '
        Me.Label389.AutoSize = True
        Me.Label389.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label389.Location = New System.Drawing.Point(15, 212)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(121, 20)
        Me.Label389.TabIndex = 44
        Me.Label389.Text = "Vehicle Number"
        '
        'Label388
        '
        Me.Label388.AutoSize = True
        Me.Label388.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label388.Location = New System.Drawing.Point(15, 138)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(121, 20)
        Me.Label388.TabIndex = 42
        Me.Label388.Text = "Transport Mode"
        '
        'EwInv_transporter_document_number
        '
        Me.EwInv_transporter_document_number.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EwInv_transporter_document_number.Location = New System.Drawing.Point(199, 326)
        Me.EwInv_transporter_document_number.Name = "EwInv_transporter_document_number"
        Me.EwInv_transporter_document_number.Size = New System.Drawing.Size(203, 26)
        Me.EwInv_transporter_document_number.TabIndex = 41
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label387.Location = New System.Drawing.Point(15, 327)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(126, 20)
        Me.Label387.TabIndex = 40
        Me.Label387.Text = "Tranport Doc No"
        '
        'EwInv_transportation_mode_CB
        '
        Me.EwInv_transportation_mode_CB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EwInv_transportation_mode_CB.FormattingEnabled = True
        Me.EwInv_transportation_mode_CB.Items.AddRange(New Object() {"Road", "Rail", "Air", "Ship"})
        Me.EwInv_transportation_mode_CB.Location = New System.Drawing.Point(199, 131)
        Me.EwInv_transportation_mode_CB.Name = "EwInv_transportation_mode_CB"
        Me.EwInv_transportation_mode_CB.Size = New System.Drawing.Size(140, 28)
        Me.EwInv_transportation_mode_CB.TabIndex = 39
        Me.EwInv_transportation_mode_CB.Text = "Road"
        '
        'EwInv_transportation_distance
        '
        Me.EwInv_transportation_distance.AcceptsReturn = True
        Me.EwInv_transportation_distance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EwInv_transportation_distance.Location = New System.Drawing.Point(199, 171)
        Me.EwInv_transportation_distance.MaxLength = 4
        Me.EwInv_transportation_distance.Name = "EwInv_transportation_distance"
        Me.EwInv_transportation_distance.Size = New System.Drawing.Size(63, 26)
        Me.EwInv_transportation_distance.TabIndex = 38
        '
        'Label386
        '
        Me.Label386.AutoSize = True
        Me.Label386.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label386.Location = New System.Drawing.Point(15, 174)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(72, 20)
        Me.Label386.TabIndex = 37
        Me.Label386.Text = "Distance"
        '
        'EwInv_transportation_mode
        '
        Me.EwInv_transportation_mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EwInv_transportation_mode.Location = New System.Drawing.Point(349, 131)
        Me.EwInv_transportation_mode.MaxLength = 100
        Me.EwInv_transportation_mode.Name = "EwInv_transportation_mode"
        Me.EwInv_transportation_mode.Size = New System.Drawing.Size(32, 26)
        Me.EwInv_transportation_mode.TabIndex = 36
        Me.EwInv_transportation_mode.Text = "1"
        Me.EwInv_transportation_mode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label385.Location = New System.Drawing.Point(15, 291)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(137, 20)
        Me.Label385.TabIndex = 35
        Me.Label385.Text = "Transporter Name"
        '
        'Label373
        '
        Me.Label373.AutoSize = True
        Me.Label373.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label373.Location = New System.Drawing.Point(15, 252)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(122, 20)
        Me.Label373.TabIndex = 33
    End Sub

End Class
