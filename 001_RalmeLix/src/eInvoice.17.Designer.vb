Partial Class eInvoice
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eInvoice))
        Me.payment_payment_mode.Size = New System.Drawing.Size(144, 26)
        Me.payment_payment_mode.TabIndex = 14
        Me.Label362.AutoSize = True
        Me.Label362.Location = New System.Drawing.Point(320, 86)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(119, 18)
        Me.Label362.TabIndex = 13
        Me.Label362.Text = "Mode of Payment"
        Me.Label361.AutoSize = True
        Me.Label361.Location = New System.Drawing.Point(4, 161)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(89, 18)
        Me.Label361.TabIndex = 11
        Me.Label361.Text = "Outstanding"
        Me.payment_payee_name.Location = New System.Drawing.Point(115, 125)
        Me.payment_payee_name.Name = "payment_payee_name"
        Me.payment_payee_name.Size = New System.Drawing.Size(203, 23)
        Me.payment_payee_name.TabIndex = 10
        Me.Label359.AutoSize = True
        Me.Label359.Location = New System.Drawing.Point(6, 128)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(90, 18)
        Me.Label359.TabIndex = 9
        Me.Label359.Text = "Payee Name"
        Me.payment_branch_or_ifsc.Location = New System.Drawing.Point(450, 117)
        Me.payment_branch_or_ifsc.Name = "payment_branch_or_ifsc"
        Me.payment_branch_or_ifsc.Size = New System.Drawing.Size(123, 23)
        Me.payment_branch_or_ifsc.TabIndex = 8
        Me.Label360.AutoSize = True
        Me.Label360.Location = New System.Drawing.Point(340, 120)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(99, 18)
        Me.Label360.TabIndex = 7
        Me.Label360.Text = "Br. IFSC Code"
        Me.payment_credit_transfer.Location = New System.Drawing.Point(450, 54)
        Me.payment_credit_transfer.Name = "payment_credit_transfer"
        Me.payment_credit_transfer.Size = New System.Drawing.Size(93, 23)
        Me.payment_credit_transfer.TabIndex = 6
        Me.Label358.AutoSize = True
        Me.Label358.Location = New System.Drawing.Point(326, 57)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(110, 18)
        Me.Label358.TabIndex = 5
        Me.Label358.Text = "Credit Transfer"
        Me.payment_credit_days.Location = New System.Drawing.Point(450, 23)
        Me.payment_credit_days.MaxLength = 4
        Me.payment_credit_days.Name = "payment_credit_days"
        Me.payment_credit_days.Size = New System.Drawing.Size(62, 23)
        Me.payment_credit_days.TabIndex = 4
        Me.Label356.AutoSize = True
        Me.Label356.Location = New System.Drawing.Point(326, 26)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(85, 18)
        Me.Label356.TabIndex = 3
        Me.Label356.Text = "Credit Days"
        Me.Label355.AutoSize = True
        Me.Label355.Location = New System.Drawing.Point(6, 54)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(92, 18)
        Me.Label355.TabIndex = 1
        Me.Label355.Text = "Paid Bal Amt"
        Me.Label354.AutoSize = True
        Me.Label354.Location = New System.Drawing.Point(6, 26)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(92, 18)
        Me.Label354.TabIndex = 0
        Me.Label354.Text = "Bank A/c No"
        Me.TabPage44.Controls.Add(Me.Additional_Document_GroupBox)
        Me.TabPage44.Controls.Add(Me.Contract_Details_GroupBox)
        Me.TabPage44.Controls.Add(Me.Preceding_Document_GroupBox)
        Me.TabPage44.Location = New System.Drawing.Point(4, 28)
        Me.TabPage44.Name = "TabPage44"
        Me.TabPage44.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage44.Size = New System.Drawing.Size(1086, 611)
        Me.TabPage44.TabIndex = 3
        Me.TabPage44.Text = "Preced/Contact/Addl"
        Me.TabPage44.UseVisualStyleBackColor = True
        '
        'Additional_Document_GroupBox
        '
        Me.Additional_Document_GroupBox.BackColor = System.Drawing.Color.Silver
        Me.Additional_Document_GroupBox.Controls.Add(Me.TextBox81)
        Me.Additional_Document_GroupBox.Controls.Add(Me.Label384)
        Me.Additional_Document_GroupBox.Controls.Add(Me.TextBox80)
        Me.Additional_Document_GroupBox.Controls.Add(Me.Label383)
        Me.Additional_Document_GroupBox.Controls.Add(Me.TextBox79)
        Me.Additional_Document_GroupBox.Controls.Add(Me.Label382)
        Me.Additional_Document_GroupBox.Location = New System.Drawing.Point(409, 162)
        Me.Additional_Document_GroupBox.Name = "Additional_Document_GroupBox"
        Me.Additional_Document_GroupBox.Size = New System.Drawing.Size(257, 305)
        Me.Additional_Document_GroupBox.TabIndex = 2
        Me.Additional_Document_GroupBox.TabStop = False
        Me.Additional_Document_GroupBox.Text = "Additional Document Information"
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(11, 218)
        Me.TextBox81.MaxLength = 500
        Me.TextBox81.Multiline = True
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(239, 63)
        Me.TextBox81.TabIndex = 44
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Location = New System.Drawing.Point(10, 197)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(160, 16)
        Me.Label384.TabIndex = 43
        Me.Label384.Text = "Any additional Information"
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(9, 123)
        Me.TextBox80.MaxLength = 500
        Me.TextBox80.Multiline = True
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(239, 63)
        Me.TextBox80.TabIndex = 42
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.Location = New System.Drawing.Point(8, 102)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(236, 16)
        Me.Label383.TabIndex = 41
        Me.Label383.Text = "Supporting document in Base64 format"
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(11, 47)
        Me.TextBox79.MaxLength = 100
        Me.TextBox79.Multiline = True
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(239, 52)
        Me.TextBox79.TabIndex = 40
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Location = New System.Drawing.Point(10, 26)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(164, 16)
        Me.Label382.TabIndex = 39
        Me.Label382.Text = "Supporting document URL"
        '
        'Contract_Details_GroupBox
        '
        Me.Contract_Details_GroupBox.BackColor = System.Drawing.Color.Aqua
        Me.Contract_Details_GroupBox.Controls.Add(Me.TextBox77)
        Me.Contract_Details_GroupBox.Controls.Add(Me.Label380)
        Me.Contract_Details_GroupBox.Controls.Add(Me.TextBox78)
        Me.Contract_Details_GroupBox.Controls.Add(Me.Label381)
        Me.Contract_Details_GroupBox.Controls.Add(Me.TextBox76)
        Me.Contract_Details_GroupBox.Controls.Add(Me.Label379)
        Me.Contract_Details_GroupBox.Controls.Add(Me.TextBox75)
        Me.Contract_Details_GroupBox.Controls.Add(Me.Label378)
        Me.Contract_Details_GroupBox.Controls.Add(Me.TextBox74)
        Me.Contract_Details_GroupBox.Controls.Add(Me.Label377)
        Me.Contract_Details_GroupBox.Controls.Add(Me.TextBox73)
        Me.Contract_Details_GroupBox.Controls.Add(Me.Label376)
        Me.Contract_Details_GroupBox.Controls.Add(Me.TextBox72)
        Me.Contract_Details_GroupBox.Controls.Add(Me.Label375)
        Me.Contract_Details_GroupBox.Controls.Add(Me.TextBox71)
        Me.Contract_Details_GroupBox.Controls.Add(Me.Label374)
        Me.Contract_Details_GroupBox.Location = New System.Drawing.Point(9, 164)
        Me.Contract_Details_GroupBox.Name = "Contract_Details_GroupBox"
        Me.Contract_Details_GroupBox.Size = New System.Drawing.Size(388, 306)
        Me.Contract_Details_GroupBox.TabIndex = 1
        Me.Contract_Details_GroupBox.TabStop = False
        Me.Contract_Details_GroupBox.Text = "Contract_Details_:This Array is under RefDtls. Will contains the information of C" &
    "ontract."
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(137, 167)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(203, 22)
        Me.TextBox77.TabIndex = 48
        '
        'Label380
        '
        Me.Label380.AutoSize = True
        Me.Label380.Location = New System.Drawing.Point(6, 170)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(125, 16)
        Me.Label380.TabIndex = 47
        Me.Label380.Text = "Any reference Other"
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(138, 256)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(203, 22)
        Me.TextBox78.TabIndex = 46
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Location = New System.Drawing.Point(7, 259)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(130, 16)
        Me.Label381.TabIndex = 45
        Me.Label381.Text = "Vendor PO Ref date "
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(137, 224)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(203, 22)
        Me.TextBox76.TabIndex = 44
        '
        'Label379
        '
        Me.Label379.AutoSize = True
        Me.Label379.Location = New System.Drawing.Point(6, 227)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(121, 16)
        Me.Label379.TabIndex = 43
        Me.Label379.Text = "Vendor PO Ref No."
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(138, 194)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(203, 22)
        Me.TextBox75.TabIndex = 42
        '
        'Label378
        '
        Me.Label378.AutoSize = True
        Me.Label378.Location = New System.Drawing.Point(7, 197)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(97, 16)
        Me.Label378.TabIndex = 41
        Me.Label378.Text = "Project Ref No."
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(138, 139)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(203, 22)
        Me.TextBox74.TabIndex = 40
        '
        'Label377
        '
        Me.Label377.AutoSize = True
        Me.Label377.Location = New System.Drawing.Point(7, 142)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(143, 16)
        Me.Label377.TabIndex = 39
        Me.Label377.Text = "Contract Reference No"
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(137, 107)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(203, 22)
        Me.TextBox73.TabIndex = 38
        '
        'Label376
        '
        Me.Label376.AutoSize = True
        Me.Label376.Location = New System.Drawing.Point(6, 110)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(108, 16)
        Me.Label376.TabIndex = 37
        Me.Label376.Text = "Lot/Batch Ref No"
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(137, 77)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(203, 22)
        Me.TextBox72.TabIndex = 36
        '
        'Label375
        '
        Me.Label375.AutoSize = True
        Me.Label375.Location = New System.Drawing.Point(6, 80)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(123, 16)
        Me.Label375.TabIndex = 35
        Me.Label375.Text = "Receipt Advice No."
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(137, 47)
        Me.TextBox71.MaxLength = 20
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(203, 22)
        Me.TextBox71.TabIndex = 34
        '
        'Label374
        '
        Me.Label374.AutoSize = True
        Me.Label374.Location = New System.Drawing.Point(6, 50)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(136, 16)
        Me.Label374.TabIndex = 33
        Me.Label374.Text = "Project Reference No"
        '
        'Preceding_Document_GroupBox
        '
        Me.Preceding_Document_GroupBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Preceding_Document_GroupBox.Controls.Add(Me.TextBox69)
        Me.Preceding_Document_GroupBox.Controls.Add(Me.Label372)
        Me.Preceding_Document_GroupBox.Controls.Add(Me.TextBox68)
        Me.Preceding_Document_GroupBox.Controls.Add(Me.Label371)
        Me.Preceding_Document_GroupBox.Controls.Add(Me.TextBox62)
        Me.Preceding_Document_GroupBox.Controls.Add(Me.Label365)
        Me.Preceding_Document_GroupBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Preceding_Document_GroupBox.Location = New System.Drawing.Point(6, 15)
        Me.Preceding_Document_GroupBox.Name = "Preceding_Document_GroupBox"
        Me.Preceding_Document_GroupBox.Size = New System.Drawing.Size(660, 133)
        Me.Preceding_Document_GroupBox.TabIndex = 0
        Me.Preceding_Document_GroupBox.TabStop = False
        Me.Preceding_Document_GroupBox.Text = "Preceding_Document_Details -This Array is under RefDtls. Need to Pass this Array " &
    "in case of Credit / Debit Note."
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(29, 98)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(446, 22)
        Me.TextBox69.TabIndex = 30
        '
        'Label372
        '
        Me.Label372.AutoSize = True
        Me.Label372.Location = New System.Drawing.Point(27, 82)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(99, 15)
        Me.Label372.TabIndex = 29
        Me.Label372.Text = "Other Reference"
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(280, 49)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(203, 22)
        Me.TextBox68.TabIndex = 28
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.Location = New System.Drawing.Point(274, 32)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(132, 15)
        Me.Label371.TabIndex = 27
        Me.Label371.Text = "Preceding Invoice Date"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(28, 45)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(203, 22)
        Me.TextBox62.TabIndex = 26
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Location = New System.Drawing.Point(27, 29)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(164, 15)
        Me.Label365.TabIndex = 25
        Me.Label365.Text = "Reference of original invoice"
        '
        'TabPage45
        '
        Me.TabPage45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TabPage45.Controls.Add(Me.RRRPanel)
        Me.TabPage45.Controls.Add(Me.DC_Eway_GroupBox)
        Me.TabPage45.Location = New System.Drawing.Point(4, 28)
        Me.TabPage45.Name = "TabPage45"
        Me.TabPage45.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage45.Size = New System.Drawing.Size(1086, 611)
        Me.TabPage45.TabIndex = 4
        Me.TabPage45.Text = "EwayBill"
        '
        'RRRPanel
        '
        Me.RRRPanel.Controls.Add(Me.Change_Vehicle_RichTextBox)
        Me.RRRPanel.Controls.Add(Me.ShippingNull_RTB)
        Me.RRRPanel.Controls.Add(Me.Shipping_RTB)
        Me.RRRPanel.Controls.Add(Me.RichTextBox2)
        Me.RRRPanel.Controls.Add(Me.RichTextBox1)
        Me.RRRPanel.Controls.Add(Me.Ew_Inv_Ori_Transport_RT)
        Me.RRRPanel.Controls.Add(Me.Ew_Inv_Ori_RT)
        Me.RRRPanel.Controls.Add(Me.EwayBill_Agt_IRN_Change_RT)
        Me.RRRPanel.Controls.Add(Me.EwayBill_Agt_IRN_RT)
        Me.RRRPanel.Controls.Add(Me.Other_Data_RT)
        Me.RRRPanel.Controls.Add(Me.EwInv_transporter_document_date)
        Me.RRRPanel.Location = New System.Drawing.Point(6, 37)
        Me.RRRPanel.Name = "RRRPanel"
        Me.RRRPanel.Size = New System.Drawing.Size(1146, 492)
        Me.RRRPanel.TabIndex = 316
        Me.RRRPanel.Visible = False
        '
        'Change_Vehicle_RichTextBox
        '
        Me.Change_Vehicle_RichTextBox.Location = New System.Drawing.Point(435, 160)
        Me.Change_Vehicle_RichTextBox.Name = "Change_Vehicle_RichTextBox"
        Me.Change_Vehicle_RichTextBox.Size = New System.Drawing.Size(277, 172)
        Me.Change_Vehicle_RichTextBox.TabIndex = 441
        Me.Change_Vehicle_RichTextBox.Text = resources.GetString("Change_Vehicle_RichTextBox.Text")
        '
        'ShippingNull_RTB
        '
        Me.ShippingNull_RTB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ShippingNull_RTB.Font = New System.Drawing.Font("Imprint MT Shadow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShippingNull_RTB.Location = New System.Drawing.Point(931, 267)
        Me.ShippingNull_RTB.Name = "ShippingNull_RTB"
        Me.ShippingNull_RTB.Size = New System.Drawing.Size(132, 48)
        Me.ShippingNull_RTB.TabIndex = 440
        Me.ShippingNull_RTB.Text = """ship_details"": null," & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Shipping_RTB
        '
        Me.Shipping_RTB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shipping_RTB.Font = New System.Drawing.Font("Imprint MT Shadow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shipping_RTB.Location = New System.Drawing.Point(923, 204)
        Me.Shipping_RTB.Name = "Shipping_RTB"
        Me.Shipping_RTB.Size = New System.Drawing.Size(132, 48)
        Me.Shipping_RTB.TabIndex = 439
        Me.Shipping_RTB.Text = resources.GetString("Shipping_RTB.Text")
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RichTextBox2.Font = New System.Drawing.Font("Imprint MT Shadow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(470, 351)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(83, 62)
        Me.RichTextBox2.TabIndex = 438
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RichTextBox1.Font = New System.Drawing.Font("Imprint MT Shadow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(735, 356)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(88, 58)
        Me.RichTextBox1.TabIndex = 437
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'Ew_Inv_Ori_Transport_RT
        '
        Me.Ew_Inv_Ori_Transport_RT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Ew_Inv_Ori_Transport_RT.Font = New System.Drawing.Font("Imprint MT Shadow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ew_Inv_Ori_Transport_RT.Location = New System.Drawing.Point(612, 11)
        Me.Ew_Inv_Ori_Transport_RT.Name = "Ew_Inv_Ori_Transport_RT"
        Me.Ew_Inv_Ori_Transport_RT.Size = New System.Drawing.Size(292, 404)
        Me.Ew_Inv_Ori_Transport_RT.TabIndex = 436
        Me.Ew_Inv_Ori_Transport_RT.Text = resources.GetString("Ew_Inv_Ori_Transport_RT.Text")
        '
        'Ew_Inv_Ori_RT
        '
        Me.Ew_Inv_Ori_RT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Ew_Inv_Ori_RT.Font = New System.Drawing.Font("Imprint MT Shadow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ew_Inv_Ori_RT.Location = New System.Drawing.Point(308, 10)
        Me.Ew_Inv_Ori_RT.Name = "Ew_Inv_Ori_RT"
        Me.Ew_Inv_Ori_RT.Size = New System.Drawing.Size(297, 405)
        Me.Ew_Inv_Ori_RT.TabIndex = 52
        Me.Ew_Inv_Ori_RT.Text = resources.GetString("Ew_Inv_Ori_RT.Text")
        '
        'EwayBill_Agt_IRN_Change_RT
        '
        Me.EwayBill_Agt_IRN_Change_RT.Font = New System.Drawing.Font("Imprint MT Shadow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EwayBill_Agt_IRN_Change_RT.Location = New System.Drawing.Point(925, 99)
        Me.EwayBill_Agt_IRN_Change_RT.Name = "EwayBill_Agt_IRN_Change_RT"
        Me.EwayBill_Agt_IRN_Change_RT.Size = New System.Drawing.Size(115, 81)
        Me.EwayBill_Agt_IRN_Change_RT.TabIndex = 55
        Me.EwayBill_Agt_IRN_Change_RT.Text = resources.GetString("EwayBill_Agt_IRN_Change_RT.Text")
        '
        'EwayBill_Agt_IRN_RT
        '
        Me.EwayBill_Agt_IRN_RT.Font = New System.Drawing.Font("Imprint MT Shadow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EwayBill_Agt_IRN_RT.Location = New System.Drawing.Point(7, 8)
        Me.EwayBill_Agt_IRN_RT.Name = "EwayBill_Agt_IRN_RT"
        Me.EwayBill_Agt_IRN_RT.Size = New System.Drawing.Size(295, 407)
        Me.EwayBill_Agt_IRN_RT.TabIndex = 54
        Me.EwayBill_Agt_IRN_RT.Text = ""
        '
        'Other_Data_RT
        '
        Me.Other_Data_RT.Font = New System.Drawing.Font("Imprint MT Shadow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other_Data_RT.Location = New System.Drawing.Point(912, 43)
        Me.Other_Data_RT.Name = "Other_Data_RT"
        Me.Other_Data_RT.Size = New System.Drawing.Size(128, 28)
        Me.Other_Data_RT.TabIndex = 53
        Me.Other_Data_RT.Text = ""
        '
        'EwInv_transporter_document_date
        '
        Me.EwInv_transporter_document_date.Location = New System.Drawing.Point(909, 8)
        Me.EwInv_transporter_document_date.Name = "EwInv_transporter_document_date"
        Me.EwInv_transporter_document_date.Size = New System.Drawing.Size(113, 22)
        Me.EwInv_transporter_document_date.TabIndex = 47
        '
        'DC_Eway_GroupBox
        '
        Me.DC_Eway_GroupBox.Location = New System.Drawing.Point(951, 78)
        Me.DC_Eway_GroupBox.Name = "DC_Eway_GroupBox"
        Me.DC_Eway_GroupBox.Size = New System.Drawing.Size(58, 103)
        Me.DC_Eway_GroupBox.TabIndex = 0
        Me.DC_Eway_GroupBox.TabStop = False
        Me.DC_Eway_GroupBox.Text = "FOR DELIVERY CHALLAN"
        '
        'TabPage46
        '
        Me.TabPage46.Controls.Add(Me.GroupBox35)
        Me.TabPage46.Location = New System.Drawing.Point(4, 28)
        Me.TabPage46.Name = "TabPage46"
        Me.TabPage46.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage46.Size = New System.Drawing.Size(1086, 611)
        Me.TabPage46.TabIndex = 5
        Me.TabPage46.Text = "Value"
        Me.TabPage46.UseVisualStyleBackColor = True
        '
        'GroupBox35
        '
        Me.GroupBox35.BackColor = System.Drawing.Color.Tan
        Me.GroupBox35.Controls.Add(Me.Td_total_invoice_value_additional_currency)
        Me.GroupBox35.Controls.Add(Me.Label403)
        Me.GroupBox35.Controls.Add(Me.Td_total_other_charge)
        Me.GroupBox35.Controls.Add(Me.Label401)
        Me.GroupBox35.Controls.Add(Me.Td_total_discount)
        Me.GroupBox35.Controls.Add(Me.Label402)
        Me.GroupBox35.Controls.Add(Me.Td_total_invoice_value)
        Me.GroupBox35.Controls.Add(Me.Label396)
        Me.GroupBox35.Controls.Add(Me.Td_round_off_amount)
        Me.GroupBox35.Controls.Add(Me.Label397)
        Me.GroupBox35.Controls.Add(Me.Td_total_cess_value_of_state)
        Me.GroupBox35.Controls.Add(Me.Label398)
        Me.GroupBox35.Controls.Add(Me.td_total_cess_value)
        Me.GroupBox35.Controls.Add(Me.Label399)
        Me.GroupBox35.Controls.Add(Me.Td_total_igst_value)
        Me.GroupBox35.Controls.Add(Me.Label395)
        Me.GroupBox35.Controls.Add(Me.Td_total_sgst_value)
        Me.GroupBox35.Controls.Add(Me.Label394)
        Me.GroupBox35.Controls.Add(Me.Td_total_cgst_value)
        Me.GroupBox35.Controls.Add(Me.Label393)
        Me.GroupBox35.Controls.Add(Me.Td_total_assessable_value)
        Me.GroupBox35.Controls.Add(Me.Label392)
        Me.GroupBox35.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox35.Location = New System.Drawing.Point(12, 9)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(660, 458)
        Me.GroupBox35.TabIndex = 0
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Value_Details"
        '
        'Label403
        '
        Me.Label403.AutoSize = True
        Me.Label403.Location = New System.Drawing.Point(47, 394)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(232, 15)
        Me.Label403.TabIndex = 68
        Me.Label403.Text = "Final Invoice value in Additional Currency"
        Me.Label403.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label401
        '
        Me.Label401.AutoSize = True
        Me.Label401.Location = New System.Drawing.Point(47, 282)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(84, 15)
        Me.Label401.TabIndex = 64
        Me.Label401.Text = "Other Charges"
        Me.Label401.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label402
        '
        Me.Label402.AutoSize = True
        Me.Label402.Location = New System.Drawing.Point(47, 248)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(56, 15)
        Me.Label402.TabIndex = 62
        Me.Label402.Text = "Discount"
        Me.Label402.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label396
        '
        Me.Label396.AutoSize = True
        Me.Label396.Location = New System.Drawing.Point(47, 362)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(108, 15)
        Me.Label396.TabIndex = 60
        Me.Label396.Text = "Final Invoice value"
        Me.Label396.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label397
        '
        Me.Label397.AutoSize = True
        Me.Label397.Location = New System.Drawing.Point(47, 321)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(120, 15)
        Me.Label397.TabIndex = 58
        Me.Label397.Text = "Rounded off Amount"
        Me.Label397.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label398
        '
        Me.Label398.AutoSize = True
        Me.Label398.Location = New System.Drawing.Point(47, 208)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(136, 15)
        Me.Label398.TabIndex = 56
        Me.Label398.Text = "Total cess value of state"
        Me.Label398.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label399
        '
        Me.Label399.AutoSize = True
        Me.Label399.Location = New System.Drawing.Point(47, 173)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(156, 15)
        Me.Label399.TabIndex = 54
        Me.Label399.Text = "Total value of cess for items"
        Me.Label399.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label395
        '
        Me.Label395.AutoSize = True
        Me.Label395.Location = New System.Drawing.Point(47, 136)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(159, 15)
        Me.Label395.TabIndex = 52
        Me.Label395.Text = "Total value of IGST for items"
        Me.Label395.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label394
        '
        Me.Label394.AutoSize = True
        Me.Label394.Location = New System.Drawing.Point(47, 95)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(162, 15)
        Me.Label394.TabIndex = 50
        Me.Label394.Text = "Total value of SGST for items"
        Me.Label394.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label393
        '
        Me.Label393.AutoSize = True
        Me.Label393.Location = New System.Drawing.Point(47, 61)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(163, 15)
        Me.Label393.TabIndex = 48
        Me.Label393.Text = "Total value of CGST for items"
        Me.Label393.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label392
        '
        Me.Label392.AutoSize = True
        Me.Label392.Location = New System.Drawing.Point(47, 26)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(175, 15)
        Me.Label392.TabIndex = 46
        Me.Label392.Text = "Total Assessable value of items"
        '
        'TabPage47
        '
        Me.TabPage47.Location = New System.Drawing.Point(4, 28)
        Me.TabPage47.Name = "TabPage47"
        Me.TabPage47.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage47.Size = New System.Drawing.Size(1086, 611)
        Me.TabPage47.TabIndex = 6
        Me.TabPage47.Text = "CheckList / Result"
        Me.TabPage47.UseVisualStyleBackColor = True
        '
        'TabPage51
        '
        Me.TabPage51.Controls.Add(Me.GroupBox36)
        Me.TabPage51.Controls.Add(Me.Copy_RichTextBox)
        Me.TabPage51.Location = New System.Drawing.Point(4, 28)
        Me.TabPage51.Name = "TabPage51"
        Me.TabPage51.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage51.Size = New System.Drawing.Size(1052, 712)
        Me.TabPage51.TabIndex = 7
        Me.TabPage51.Text = "Cancel"
        Me.TabPage51.UseVisualStyleBackColor = True
        '
        'GroupBox36
        '
        Me.GroupBox36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox36.Controls.Add(Me.AT2_LB)
        Me.GroupBox36.Controls.Add(Me.Label499)
        Me.GroupBox36.Controls.Add(Me.Cancel_EInv_Eway_Original_RT)
        Me.GroupBox36.Controls.Add(Me.Cancel_EInv_RT)
        Me.GroupBox36.Controls.Add(Me.Cancel_EInv_Original_RT)
        Me.GroupBox36.Controls.Add(Me.Cancel_IRN)
        Me.GroupBox36.Controls.Add(Me.CancelRemarks)
        Me.GroupBox36.Controls.Add(Me.Label414)
        Me.GroupBox36.Controls.Add(Me.CancelReason)
        Me.GroupBox36.Controls.Add(Me.Label400)
        Me.GroupBox36.Controls.Add(Me.Cancel_Irn_RT)
        Me.GroupBox36.Location = New System.Drawing.Point(23, 20)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(819, 409)
        Me.GroupBox36.TabIndex = 55
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Cancel Invoice IRN"
        '
        'AT2_LB
        '
        Me.AT2_LB.AutoSize = True
        Me.AT2_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AT2_LB.ForeColor = System.Drawing.Color.Crimson
        Me.AT2_LB.Location = New System.Drawing.Point(54, 162)
        Me.AT2_LB.Name = "AT2_LB"
        Me.AT2_LB.Size = New System.Drawing.Size(23, 15)
        Me.AT2_LB.TabIndex = 315
        Me.AT2_LB.Text = "AT"
        '
        'Label499
        '
        Me.Label499.AutoSize = True
        Me.Label499.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label499.ForeColor = System.Drawing.Color.Crimson
        Me.Label499.Location = New System.Drawing.Point(20, 162)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(23, 15)
        Me.Label499.TabIndex = 314
        Me.Label499.Text = "AT"
        '
        'Cancel_EInv_Eway_Original_RT
        '
        Me.Cancel_EInv_Eway_Original_RT.Location = New System.Drawing.Point(440, 182)
        Me.Cancel_EInv_Eway_Original_RT.Name = "Cancel_EInv_Eway_Original_RT"
        Me.Cancel_EInv_Eway_Original_RT.Size = New System.Drawing.Size(337, 111)
        Me.Cancel_EInv_Eway_Original_RT.TabIndex = 57
        Me.Cancel_EInv_Eway_Original_RT.Text = "{" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & """access_token"":""MM_Token""," & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & """user_gstin"": """ &
    "MM_USER_GST_NO""," & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & """irn"":""MM_IRNField""," & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & """cancel_reason"":""MM_R" &
    "EASON""," & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & """cancel_remarks"":""MM_REMARKS""," & Global.Microsoft.VisualBasic.ChrW(10) & "            ""ewaybill_canc" &
    "el"":""MM_EWAYBILL_CANCEL""" & Global.Microsoft.VisualBasic.ChrW(10) & "}"
        Me.Cancel_EInv_Eway_Original_RT.Visible = False
        '
        'Cancel_EInv_RT
        '
        Me.Cancel_EInv_RT.Location = New System.Drawing.Point(10, 183)
        Me.Cancel_EInv_RT.Name = "Cancel_EInv_RT"
        Me.Cancel_EInv_RT.Size = New System.Drawing.Size(369, 143)
        Me.Cancel_EInv_RT.TabIndex = 56
        Me.Cancel_EInv_RT.Text = ""
        '
        'Cancel_EInv_Original_RT
        '
        Me.Cancel_EInv_Original_RT.Location = New System.Drawing.Point(541, 19)
        Me.Cancel_EInv_Original_RT.Name = "Cancel_EInv_Original_RT"
        Me.Cancel_EInv_Original_RT.Size = New System.Drawing.Size(337, 111)
        Me.Cancel_EInv_Original_RT.TabIndex = 55
        Me.Cancel_EInv_Original_RT.Text = "{" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & """access_token"":""MM_Token""," & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & """user_gstin"": """ &
    "MM_USER_GST_NO""," & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & """irn"":""MM_IRNField""," & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & """cancel_reason"":""MM_R" &
    "EASON""," & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & """cancel_remarks"":""MM_REMARKS""" & Global.Microsoft.VisualBasic.ChrW(10) & "}"
        Me.Cancel_EInv_Original_RT.Visible = False
        '
        'Cancel_IRN
        '
        Me.Cancel_IRN.Location = New System.Drawing.Point(337, 105)
        Me.Cancel_IRN.Name = "Cancel_IRN"
        Me.Cancel_IRN.Size = New System.Drawing.Size(200, 52)
        Me.Cancel_IRN.TabIndex = 54
        Me.Cancel_IRN.Text = "Execute Cancel IRN"
        Me.Cancel_IRN.UseVisualStyleBackColor = True
        '
        'CancelRemarks
        '
        Me.CancelRemarks.FormattingEnabled = True
        Me.CancelRemarks.Items.AddRange(New Object() {"Duplicate Entry", "Data Entry Mistake", "Order Cancelled"})
        Me.CancelRemarks.Location = New System.Drawing.Point(138, 127)
        Me.CancelRemarks.Name = "CancelRemarks"
        Me.CancelRemarks.Size = New System.Drawing.Size(104, 24)
        Me.CancelRemarks.TabIndex = 53
        Me.CancelRemarks.Text = "Wrong entry"
        '
        'Label414
        '
        Me.Label414.AutoSize = True
        Me.Label414.Location = New System.Drawing.Point(14, 132)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(107, 16)
        Me.Label414.TabIndex = 52
        Me.Label414.Text = "Cancel Remarks"
        '
        'Label400
        '
        Me.Label400.AutoSize = True
        Me.Label400.Location = New System.Drawing.Point(18, 103)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(100, 16)
        Me.Label400.TabIndex = 50
        Me.Label400.Text = "Cancel Reason"
        '
        'Cancel_Irn_RT
        '
        Me.Cancel_Irn_RT.Location = New System.Drawing.Point(17, 23)
        Me.Cancel_Irn_RT.Name = "Cancel_Irn_RT"
        Me.Cancel_Irn_RT.Size = New System.Drawing.Size(514, 63)
        Me.Cancel_Irn_RT.TabIndex = 5
        Me.Cancel_Irn_RT.Text = ""
        '
        'Copy_RichTextBox
        '
        Me.Copy_RichTextBox.Location = New System.Drawing.Point(9, 440)
        Me.Copy_RichTextBox.Name = "Copy_RichTextBox"
        Me.Copy_RichTextBox.Size = New System.Drawing.Size(437, 36)
        Me.Copy_RichTextBox.TabIndex = 0
        Me.Copy_RichTextBox.Text = ""
        '
        'EwayInvoice_Panel
        '
        Me.EwayInvoice_Panel.AutoScroll = True
        Me.EwayInvoice_Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EwayInvoice_Panel.Controls.Add(Me.Other_Details_TabControl)
        Me.EwayInvoice_Panel.Controls.Add(Me.DCEway_TabControl)
        Me.EwayInvoice_Panel.Controls.Add(Me.Close_EwayEInv_Btn)
        Me.EwayInvoice_Panel.Controls.Add(Me.Eway_VehicleNo_DG)
        Me.EwayInvoice_Panel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EwayInvoice_Panel.Location = New System.Drawing.Point(899, 95)
        Me.EwayInvoice_Panel.Name = "EwayInvoice_Panel"
        Me.EwayInvoice_Panel.Size = New System.Drawing.Size(590, 611)
        Me.EwayInvoice_Panel.TabIndex = 525
        Me.EwayInvoice_Panel.Visible = False
        '
        'DCEway_TabControl
        '
        Me.DCEway_TabControl.Controls.Add(Me.GenerteEway_Tabpage)
        Me.DCEway_TabControl.Controls.Add(Me.Cancel_E_Way_TabPage)
        Me.DCEway_TabControl.Location = New System.Drawing.Point(33, 246)
        Me.DCEway_TabControl.Name = "DCEway_TabControl"
        Me.DCEway_TabControl.SelectedIndex = 0
        Me.DCEway_TabControl.Size = New System.Drawing.Size(1389, 612)
        Me.DCEway_TabControl.TabIndex = 2
        Me.DCEway_TabControl.Visible = False
        '
        'GenerteEway_Tabpage
        '
        Me.GenerteEway_Tabpage.Controls.Add(Me.Eway_Distance_Btn)
        Me.GenerteEway_Tabpage.Controls.Add(Me.EsayBillCancelDt_LB_Info)
        Me.GenerteEway_Tabpage.Controls.Add(Me.EsayBillCancelDt_LB)
        Me.GenerteEway_Tabpage.Controls.Add(Me.Get_AccessNewToken_btn)
        Me.GenerteEway_Tabpage.Controls.Add(Me.Fill_Default_EwayBill_Setup_Btn)
        Me.GenerteEway_Tabpage.Controls.Add(Me.Label482)
        Me.GenerteEway_Tabpage.Controls.Add(Me.TokenType_EW_LB)
        Me.GenerteEway_Tabpage.Controls.Add(Me.Label481)
        Me.GenerteEway_Tabpage.Controls.Add(Me.ExpireEW_LB)
        Me.GenerteEway_Tabpage.Controls.Add(Me.Get_AccessToken_btn)
        Me.GenerteEway_Tabpage.Controls.Add(Me.DC_Eway_01_Panel)
        Me.GenerteEway_Tabpage.Controls.Add(Me.Eway_Get_Data_Btn)
        Me.GenerteEway_Tabpage.Controls.Add(Me.EwayBill_Main_DG)
        Me.GenerteEway_Tabpage.Controls.Add(Me.EW_access_token)
        Me.GenerteEway_Tabpage.Controls.Add(Me.Label415)
        Me.GenerteEway_Tabpage.Controls.Add(Me.GenerateEwayBill_Test_Btn)
        Me.GenerteEway_Tabpage.Controls.Add(Me.Check_btn)
        Me.GenerteEway_Tabpage.Location = New System.Drawing.Point(4, 25)
        Me.GenerteEway_Tabpage.Name = "GenerteEway_Tabpage"
        Me.GenerteEway_Tabpage.Padding = New System.Windows.Forms.Padding(3)
        Me.GenerteEway_Tabpage.Size = New System.Drawing.Size(1381, 583)
        Me.GenerteEway_Tabpage.TabIndex = 0
        Me.GenerteEway_Tabpage.Text = "           Generate E-Way "
        Me.GenerteEway_Tabpage.UseVisualStyleBackColor = True
        '
        'Eway_Distance_Btn
        '
        Me.Eway_Distance_Btn.BackColor = System.Drawing.Color.MintCream
        Me.Eway_Distance_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eway_Distance_Btn.Location = New System.Drawing.Point(888, 5)
        Me.Eway_Distance_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Eway_Distance_Btn.Name = "Eway_Distance_Btn"
        Me.Eway_Distance_Btn.Size = New System.Drawing.Size(204, 32)
        Me.Eway_Distance_Btn.TabIndex = 442
        Me.Eway_Distance_Btn.Tag = "New"
        Me.Eway_Distance_Btn.Text = "GST  Website Distance "
        Me.Eway_Distance_Btn.UseVisualStyleBackColor = False
        '
        'EsayBillCancelDt_LB_Info
        '
        Me.EsayBillCancelDt_LB_Info.AutoSize = True
        Me.EsayBillCancelDt_LB_Info.Location = New System.Drawing.Point(578, 44)
        Me.EsayBillCancelDt_LB_Info.Name = "EsayBillCancelDt_LB_Info"
        Me.EsayBillCancelDt_LB_Info.Size = New System.Drawing.Size(114, 16)
        Me.EsayBillCancelDt_LB_Info.TabIndex = 427
        Me.EsayBillCancelDt_LB_Info.Text = "Cancelled Dated :"
        '
        'EsayBillCancelDt_LB
        '
        Me.EsayBillCancelDt_LB.AutoSize = True
        Me.EsayBillCancelDt_LB.BackColor = System.Drawing.Color.Red
        Me.EsayBillCancelDt_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsayBillCancelDt_LB.ForeColor = System.Drawing.Color.White
        Me.EsayBillCancelDt_LB.Location = New System.Drawing.Point(701, 44)
        Me.EsayBillCancelDt_LB.Name = "EsayBillCancelDt_LB"
        Me.EsayBillCancelDt_LB.Size = New System.Drawing.Size(153, 16)
        Me.EsayBillCancelDt_LB.TabIndex = 426
        Me.EsayBillCancelDt_LB.Text = "EsayBillCancelDt_LB"
        '
        'Get_AccessNewToken_btn
        '
        Me.Get_AccessNewToken_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Get_AccessNewToken_btn.Location = New System.Drawing.Point(585, 4)
        Me.Get_AccessNewToken_btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Get_AccessNewToken_btn.Name = "Get_AccessNewToken_btn"
        Me.Get_AccessNewToken_btn.Size = New System.Drawing.Size(130, 32)
        Me.Get_AccessNewToken_btn.TabIndex = 407
        Me.Get_AccessNewToken_btn.Tag = "New"
        Me.Get_AccessNewToken_btn.Text = "Get New Access Token"
        Me.Get_AccessNewToken_btn.UseVisualStyleBackColor = True
        '
        'Fill_Default_EwayBill_Setup_Btn
        '
        Me.Fill_Default_EwayBill_Setup_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fill_Default_EwayBill_Setup_Btn.Location = New System.Drawing.Point(449, 4)
        Me.Fill_Default_EwayBill_Setup_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Fill_Default_EwayBill_Setup_Btn.Name = "Fill_Default_EwayBill_Setup_Btn"
        Me.Fill_Default_EwayBill_Setup_Btn.Size = New System.Drawing.Size(130, 32)
        Me.Fill_Default_EwayBill_Setup_Btn.TabIndex = 406
        Me.Fill_Default_EwayBill_Setup_Btn.Tag = "New"
        Me.Fill_Default_EwayBill_Setup_Btn.Text = "Fill Default"
        Me.Fill_Default_EwayBill_Setup_Btn.UseVisualStyleBackColor = True
        '
        'Label482
        '
        Me.Label482.AutoSize = True
        Me.Label482.Location = New System.Drawing.Point(218, 56)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(81, 16)
        Me.Label482.TabIndex = 404
        Me.Label482.Text = "Token Type"
        '
        'TokenType_EW_LB
        '
        Me.TokenType_EW_LB.AutoSize = True
        Me.TokenType_EW_LB.Location = New System.Drawing.Point(302, 56)
        Me.TokenType_EW_LB.Name = "TokenType_EW_LB"
        Me.TokenType_EW_LB.Size = New System.Drawing.Size(25, 16)
        Me.TokenType_EW_LB.TabIndex = 403
        Me.TokenType_EW_LB.Text = "TT"
        '
        'Label481
        '
        Me.Label481.AutoSize = True
        Me.Label481.Location = New System.Drawing.Point(43, 57)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(45, 16)
        Me.Label481.TabIndex = 402
        Me.Label481.Text = "Expire"
        '
        'ExpireEW_LB
        '
        Me.ExpireEW_LB.AutoSize = True
        Me.ExpireEW_LB.Location = New System.Drawing.Point(91, 57)
        Me.ExpireEW_LB.Name = "ExpireEW_LB"
        Me.ExpireEW_LB.Size = New System.Drawing.Size(24, 16)
        Me.ExpireEW_LB.TabIndex = 401
        Me.ExpireEW_LB.Text = "EX"
        '
        'Get_AccessToken_btn
        '
        Me.Get_AccessToken_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Get_AccessToken_btn.Location = New System.Drawing.Point(312, 4)
        Me.Get_AccessToken_btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Get_AccessToken_btn.Name = "Get_AccessToken_btn"
        Me.Get_AccessToken_btn.Size = New System.Drawing.Size(130, 32)
        Me.Get_AccessToken_btn.TabIndex = 398
        Me.Get_AccessToken_btn.Tag = "New"
        Me.Get_AccessToken_btn.Text = "Get Access Token"
        Me.Get_AccessToken_btn.UseVisualStyleBackColor = True
        '
        'DC_Eway_01_Panel
        '
        Me.DC_Eway_01_Panel.AutoScroll = True
        Me.DC_Eway_01_Panel.Controls.Add(Me.ChangeVeh_Btn)
        Me.DC_Eway_01_Panel.Controls.Add(Me.DC_EwayBill_Show_Panel)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_SinglePagePrint_CB)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Transporter_Master)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_Cess_amount)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_sgst_amount)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_cgst_amount)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Get_TransporterName_Btn)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_Transporter_document_date_TB)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_Transporter_id)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Get_Distance_Btn)
        Me.DC_Eway_01_Panel.Controls.Add(Me.DC_EwayBill_Show_CBx)
        Me.DC_Eway_01_Panel.Controls.Add(Me.TaxNA_NE_None_CBx)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label493)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label492)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label490)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EsayBill_URL_RT)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EsayBillValidDt_LB)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EsayBillDt_LB)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EsayBillNo_LB)
        Me.DC_Eway_01_Panel.Controls.Add(Me.UserRefSave_TB)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label476)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_transportation_mode)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_transportation_distance)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label463)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label417)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Eway_Consignee_Panel)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Eway_Consignor_Panel)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label436)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_vehicle_type)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label441)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_vehicle_number)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label440)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_Transporter_document_date)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label439)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_Transporter_document_number)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label438)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_Transporter_name)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label437)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_Cess_nonadvol_value)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label435)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label434)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_igst_amount)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label433)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label432)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label431)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_taxable_amount)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_total_invoice_value)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_other_value)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label430)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label429)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label428)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_transaction_type)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label427)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_document_date)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label424)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_document_number)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label423)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_document_type)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label422)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_sub_supply_description)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label421)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_sub_supply_type)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label420)
        Me.DC_Eway_01_Panel.Controls.Add(Me.EW_supply_type)
        Me.DC_Eway_01_Panel.Controls.Add(Me.Label419)
        Me.DC_Eway_01_Panel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DC_Eway_01_Panel.Location = New System.Drawing.Point(9, 76)
        Me.DC_Eway_01_Panel.Name = "DC_Eway_01_Panel"
        Me.DC_Eway_01_Panel.Size = New System.Drawing.Size(1295, 350)
        Me.DC_Eway_01_Panel.TabIndex = 397
        '
        'ChangeVeh_Btn
        '
        Me.ChangeVeh_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ChangeVeh_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeVeh_Btn.Location = New System.Drawing.Point(356, 193)
        Me.ChangeVeh_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ChangeVeh_Btn.Name = "ChangeVeh_Btn"
        Me.ChangeVeh_Btn.Size = New System.Drawing.Size(131, 27)
        Me.ChangeVeh_Btn.TabIndex = 441
        Me.ChangeVeh_Btn.Tag = "New"
        Me.ChangeVeh_Btn.Text = "Change Vehicle"
        Me.ChangeVeh_Btn.UseVisualStyleBackColor = False
        '
        'DC_EwayBill_Show_Panel
        '
        Me.DC_EwayBill_Show_Panel.BackColor = System.Drawing.Color.LightGray
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.StatusSuccess_LB)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.MaxProd01_Length_TB)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.KKK_RTB)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.Label498)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.ItemNameSelect_CB)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.KM_TranID_RT)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.Eway_Traqnsporter_DG)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.KM_TEST_RT)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.DC_EwayBill_Show_Panel_Close_LB)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.EwayBill_Setup_DG)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.Save_Default_EwayBill_Setup_Btn)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.Label418)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.EW_userGstin)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.EW_generate_status)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.GenerateBtoB_btn)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.Get_Eway_Bill_Details_RT)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.Label442)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.Label445)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.EW_location_code)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.Label446)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.EW_eway_bill_status)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.Label447)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.EW_auto_print)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.Label444)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.EW_user_ref)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.Label448)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.EW_email)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.Label443)
        Me.DC_EwayBill_Show_Panel.Controls.Add(Me.EW_data_source)
        Me.DC_EwayBill_Show_Panel.Location = New System.Drawing.Point(693, 47)
        Me.DC_EwayBill_Show_Panel.Name = "DC_EwayBill_Show_Panel"
        Me.DC_EwayBill_Show_Panel.Size = New System.Drawing.Size(441, 339)
        Me.DC_EwayBill_Show_Panel.TabIndex = 437
        Me.DC_EwayBill_Show_Panel.Visible = False
        '
        'StatusSuccess_LB
        '
        Me.StatusSuccess_LB.AutoSize = True
        Me.StatusSuccess_LB.Location = New System.Drawing.Point(230, 173)
        Me.StatusSuccess_LB.Name = "StatusSuccess_LB"
        Me.StatusSuccess_LB.Size = New System.Drawing.Size(104, 15)
        Me.StatusSuccess_LB.TabIndex = 476
        Me.StatusSuccess_LB.Text = """status"":""Success"""
        '
        'MaxProd01_Length_TB
        '
        Me.MaxProd01_Length_TB.Location = New System.Drawing.Point(229, 39)
        Me.MaxProd01_Length_TB.Name = "MaxProd01_Length_TB"
        Me.MaxProd01_Length_TB.ReadOnly = True
        Me.MaxProd01_Length_TB.Size = New System.Drawing.Size(52, 21)
        Me.MaxProd01_Length_TB.TabIndex = 475
        Me.MaxProd01_Length_TB.Text = "99"
        '
        'KKK_RTB
        '
        Me.KKK_RTB.Location = New System.Drawing.Point(439, 206)
        Me.KKK_RTB.Name = "KKK_RTB"
        Me.KKK_RTB.Size = New System.Drawing.Size(177, 123)
        Me.KKK_RTB.TabIndex = 474
        Me.KKK_RTB.Text = ""
        '
        'Label498
        '
        Me.Label498.AutoSize = True
        Me.Label498.Location = New System.Drawing.Point(143, 156)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(102, 15)
        Me.Label498.TabIndex = 472
        Me.Label498.Text = "ItemName Select"
        '
        'KM_TranID_RT
        '
        Me.KM_TranID_RT.Location = New System.Drawing.Point(337, 127)
        Me.KM_TranID_RT.Name = "KM_TranID_RT"
        Me.KM_TranID_RT.Size = New System.Drawing.Size(88, 50)
        Me.KM_TranID_RT.TabIndex = 471
        Me.KM_TranID_RT.Text = resources.GetString("KM_TranID_RT.Text")
        '
        'Eway_Traqnsporter_DG
        '
        Me.Eway_Traqnsporter_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Eway_Traqnsporter_DG.Location = New System.Drawing.Point(322, 185)
        Me.Eway_Traqnsporter_DG.Name = "Eway_Traqnsporter_DG"
        Me.Eway_Traqnsporter_DG.Size = New System.Drawing.Size(98, 67)
        Me.Eway_Traqnsporter_DG.TabIndex = 470
        '
        'KM_TEST_RT
        '
        Me.KM_TEST_RT.Location = New System.Drawing.Point(42, 331)
        Me.KM_TEST_RT.Name = "KM_TEST_RT"
        Me.KM_TEST_RT.Size = New System.Drawing.Size(197, 50)
        Me.KM_TEST_RT.TabIndex = 431
        Me.KM_TEST_RT.Text = "{" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & """results"": {" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & """dis" &
    "tance"": 48," & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & """status"": ""Success""," & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & """" &
    "code"": 200" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "}"
    End Sub

End Class
