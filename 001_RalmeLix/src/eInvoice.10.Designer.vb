Partial Class eInvoice
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.Aquamarine
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.Aqua
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Total_DataGridView4.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.De_Total_DataGridView4.RowHeadersVisible = False
        Me.De_Total_DataGridView4.RowTemplate.Height = 24
        Me.De_Total_DataGridView4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.De_Total_DataGridView4.Size = New System.Drawing.Size(1151, 60)
        Me.De_Total_DataGridView4.TabIndex = 493
        Me.De_Total_DataGridView4.TabStop = False
        '
        'De_Tot_Gross_Total
        '
        Me.De_Tot_Gross_Total.HeaderText = "Gross Amount"
        Me.De_Tot_Gross_Total.Name = "De_Tot_Gross_Total"
        Me.De_Tot_Gross_Total.Width = 85
        '
        'De_Tot_Qty
        '
        Me.De_Tot_Qty.HeaderText = "Qty"
        Me.De_Tot_Qty.Name = "De_Tot_Qty"
        Me.De_Tot_Qty.Width = 60
        '
        'De_Tot_Basic
        '
        Me.De_Tot_Basic.HeaderText = "Basic"
        Me.De_Tot_Basic.Name = "De_Tot_Basic"
        Me.De_Tot_Basic.Width = 80
        '
        'De_Tot_FC
        '
        Me.De_Tot_FC.HeaderText = "Total FC"
        Me.De_Tot_FC.Name = "De_Tot_FC"
        '
        'De_Tot_Disc_1
        '
        Me.De_Tot_Disc_1.HeaderText = "Disc_1"
        Me.De_Tot_Disc_1.Name = "De_Tot_Disc_1"
        Me.De_Tot_Disc_1.Visible = False
        Me.De_Tot_Disc_1.Width = 70
        '
        'De_Tot_Disc_2
        '
        Me.De_Tot_Disc_2.HeaderText = "Disc_2"
        Me.De_Tot_Disc_2.Name = "De_Tot_Disc_2"
        Me.De_Tot_Disc_2.Visible = False
        Me.De_Tot_Disc_2.Width = 70
        '
        'De_Tot_Disc_3
        '
        Me.De_Tot_Disc_3.HeaderText = "Disc_3"
        Me.De_Tot_Disc_3.Name = "De_Tot_Disc_3"
        Me.De_Tot_Disc_3.Visible = False
        Me.De_Tot_Disc_3.Width = 70
        '
        'De_Tot_Adjust
        '
        Me.De_Tot_Adjust.HeaderText = "Adjust"
        Me.De_Tot_Adjust.Name = "De_Tot_Adjust"
        Me.De_Tot_Adjust.Visible = False
        Me.De_Tot_Adjust.Width = 70
        '
        'De_Tot_Disc
        '
        Me.De_Tot_Disc.HeaderText = "Discount"
        Me.De_Tot_Disc.Name = "De_Tot_Disc"
        Me.De_Tot_Disc.Visible = False
        Me.De_Tot_Disc.Width = 70
        '
        'De_Tot_Total_Amount
        '
        Me.De_Tot_Total_Amount.HeaderText = "Total Amount"
        Me.De_Tot_Total_Amount.Name = "De_Tot_Total_Amount"
        Me.De_Tot_Total_Amount.Visible = False
        Me.De_Tot_Total_Amount.Width = 80
        '
        'De_Tot_Cgst
        '
        Me.De_Tot_Cgst.HeaderText = "Cgst"
        Me.De_Tot_Cgst.Name = "De_Tot_Cgst"
        Me.De_Tot_Cgst.Width = 80
        '
        'De_Tot_Sgst
        '
        Me.De_Tot_Sgst.HeaderText = "SGST"
        Me.De_Tot_Sgst.Name = "De_Tot_Sgst"
        Me.De_Tot_Sgst.Width = 80
        '
        'De_Tot_Igst
        '
        Me.De_Tot_Igst.HeaderText = "IGST"
        Me.De_Tot_Igst.Name = "De_Tot_Igst"
        Me.De_Tot_Igst.Width = 80
        '
        'De_Tot_ACess
        '
        Me.De_Tot_ACess.HeaderText = "ACess"
        Me.De_Tot_ACess.Name = "De_Tot_ACess"
        Me.De_Tot_ACess.Visible = False
        '
        'De_Tot_Cess
        '
        Me.De_Tot_Cess.HeaderText = "Cess"
        Me.De_Tot_Cess.Name = "De_Tot_Cess"
        Me.De_Tot_Cess.Visible = False
        '
        'De_Tot_TotalCess
        '
        Me.De_Tot_TotalCess.HeaderText = "Total Cess"
        Me.De_Tot_TotalCess.Name = "De_Tot_TotalCess"
        Me.De_Tot_TotalCess.Visible = False
        Me.De_Tot_TotalCess.Width = 80
        '
        'De_Tot_Tax1
        '
        Me.De_Tot_Tax1.HeaderText = "Tax1"
        Me.De_Tot_Tax1.Name = "De_Tot_Tax1"
        Me.De_Tot_Tax1.Visible = False
        Me.De_Tot_Tax1.Width = 70
        '
        'De_Tot_Tax2
        '
        Me.De_Tot_Tax2.HeaderText = "Tax2"
        Me.De_Tot_Tax2.Name = "De_Tot_Tax2"
        Me.De_Tot_Tax2.Visible = False
        Me.De_Tot_Tax2.Width = 70
        '
        'De_Tot_Tax3
        '
        Me.De_Tot_Tax3.HeaderText = "Tax3"
        Me.De_Tot_Tax3.Name = "De_Tot_Tax3"
        Me.De_Tot_Tax3.Visible = False
        Me.De_Tot_Tax3.Width = 70
        '
        'De_Tot_Tax4
        '
        Me.De_Tot_Tax4.HeaderText = "Tax4"
        Me.De_Tot_Tax4.Name = "De_Tot_Tax4"
        Me.De_Tot_Tax4.Visible = False
        Me.De_Tot_Tax4.Width = 70
        '
        'De_Tot_Tax5
        '
        Me.De_Tot_Tax5.HeaderText = "Tax5"
        Me.De_Tot_Tax5.Name = "De_Tot_Tax5"
        Me.De_Tot_Tax5.Visible = False
        Me.De_Tot_Tax5.Width = 70
        '
        'De_Tot_Total_GST_Tax
        '
        Me.De_Tot_Total_GST_Tax.HeaderText = "Total GST"
        Me.De_Tot_Total_GST_Tax.Name = "De_Tot_Total_GST_Tax"
        Me.De_Tot_Total_GST_Tax.Width = 80
        '
        'De_Tot_Total_Tax
        '
        Me.De_Tot_Total_Tax.HeaderText = "Total Tax"
        Me.De_Tot_Total_Tax.Name = "De_Tot_Total_Tax"
        Me.De_Tot_Total_Tax.ReadOnly = True
        Me.De_Tot_Total_Tax.Width = 80
        '
        'De_Tot_Recover_Amt
        '
        Me.De_Tot_Recover_Amt.HeaderText = "Recover Amt"
        Me.De_Tot_Recover_Amt.Name = "De_Tot_Recover_Amt"
        Me.De_Tot_Recover_Amt.ReadOnly = True
        Me.De_Tot_Recover_Amt.Width = 80
        '
        'De_Tot_Rounded
        '
        Me.De_Tot_Rounded.HeaderText = "Round"
        Me.De_Tot_Rounded.Name = "De_Tot_Rounded"
        Me.De_Tot_Rounded.Width = 70
        '
        'De_Tot_MRP
        '
        Me.De_Tot_MRP.HeaderText = "MRP"
        Me.De_Tot_MRP.Name = "De_Tot_MRP"
        Me.De_Tot_MRP.Width = 50
        '
        'De_Tot_GA_Add
        '
        Me.De_Tot_GA_Add.HeaderText = "GA-Add"
        Me.De_Tot_GA_Add.Name = "De_Tot_GA_Add"
        Me.De_Tot_GA_Add.Width = 50
        '
        'De_Tot_Save
        '
        Me.De_Tot_Save.HeaderText = "Save"
        Me.De_Tot_Save.Name = "De_Tot_Save"
        Me.De_Tot_Save.Width = 50
        '
        'De_Tot_Paid
        '
        Me.De_Tot_Paid.HeaderText = "Paid"
        Me.De_Tot_Paid.Name = "De_Tot_Paid"
        Me.De_Tot_Paid.Width = 50
        '
        'De_Tot_Bal
        '
        Me.De_Tot_Bal.HeaderText = "Bal"
        Me.De_Tot_Bal.Name = "De_Tot_Bal"
        Me.De_Tot_Bal.Width = 50
        '
        'De_Tot_GA_Round
        '
        Me.De_Tot_GA_Round.HeaderText = "GA-Round"
        Me.De_Tot_GA_Round.Name = "De_Tot_GA_Round"
        Me.De_Tot_GA_Round.Width = 85
        '
        'De_Tot_Int_Extra_1
        '
        Me.De_Tot_Int_Extra_1.HeaderText = "Int_Extra_1"
        Me.De_Tot_Int_Extra_1.Name = "De_Tot_Int_Extra_1"
        Me.De_Tot_Int_Extra_1.Width = 70
        '
        'De_Tot_Int_Extra_2
        '
        Me.De_Tot_Int_Extra_2.HeaderText = "Int_Extra_2"
        Me.De_Tot_Int_Extra_2.Name = "De_Tot_Int_Extra_2"
        Me.De_Tot_Int_Extra_2.Width = 70
        '
        'De_Tot_Kgs
        '
        Me.De_Tot_Kgs.HeaderText = "Total Kgs"
        Me.De_Tot_Kgs.Name = "De_Tot_Kgs"
        Me.De_Tot_Kgs.Width = 70
        '
        'De_Tot_Products
        '
        Me.De_Tot_Products.HeaderText = "Total Products"
        Me.De_Tot_Products.Name = "De_Tot_Products"
        Me.De_Tot_Products.Width = 70
        '
        'De_Tot_TCS_Percent
        '
        Me.De_Tot_TCS_Percent.HeaderText = "TCS %"
        Me.De_Tot_TCS_Percent.Name = "De_Tot_TCS_Percent"
        '
        'De_Tot_TCS
        '
        Me.De_Tot_TCS.HeaderText = "TCS"
        Me.De_Tot_TCS.Name = "De_Tot_TCS"
        '
        'De_Tot_GrossWithoutTCS
        '
        Me.De_Tot_GrossWithoutTCS.HeaderText = "Gross -TCS"
        Me.De_Tot_GrossWithoutTCS.Name = "De_Tot_GrossWithoutTCS"
        '
        'De_Tot_Dec_Gross_Total
        '
        Me.De_Tot_Dec_Gross_Total.HeaderText = "D_Gross"
        Me.De_Tot_Dec_Gross_Total.Name = "De_Tot_Dec_Gross_Total"
        '
        'De_Tot_SumTax1_2_3
        '
        Me.De_Tot_SumTax1_2_3.HeaderText = "SumTax 1 2 3"
        Me.De_Tot_SumTax1_2_3.Name = "De_Tot_SumTax1_2_3"
        '
        'De_Tot_SumTax_4_5
        '
        Me.De_Tot_SumTax_4_5.HeaderText = "SumTax_4_5"
        Me.De_Tot_SumTax_4_5.Name = "De_Tot_SumTax_4_5"
        '
        'De_Tot_Bil_Profit
        '
        Me.De_Tot_Bil_Profit.HeaderText = "Bill Profit"
        Me.De_Tot_Bil_Profit.Name = "De_Tot_Bil_Profit"
        '
        'LoginPanel1
        '
        Me.LoginPanel1.BackColor = System.Drawing.Color.Transparent
        Me.LoginPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoginPanel1.Controls.Add(Me.FormListNo_LB)
        Me.LoginPanel1.Controls.Add(Me.Current_Master)
        Me.LoginPanel1.Controls.Add(Me.CategoryLB)
        Me.LoginPanel1.Controls.Add(Me.SystemNo)
        Me.LoginPanel1.Controls.Add(Me.Label22)
        Me.LoginPanel1.Controls.Add(Me.Label11)
        Me.LoginPanel1.Controls.Add(Me.Label17)
        Me.LoginPanel1.Controls.Add(Me.LoginPersonName)
        Me.LoginPanel1.Controls.Add(Me.Label41)
        Me.LoginPanel1.Controls.Add(Me.LoginTime)
        Me.LoginPanel1.Font = New System.Drawing.Font("Maiandra GD", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginPanel1.ForeColor = System.Drawing.Color.White
        Me.LoginPanel1.Location = New System.Drawing.Point(1061, 7)
        Me.LoginPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.LoginPanel1.Name = "LoginPanel1"
        Me.LoginPanel1.Size = New System.Drawing.Size(349, 45)
        Me.LoginPanel1.TabIndex = 497
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(120, 28)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(55, 14)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "Cagtegory.:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(3, -2)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 14)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Login Name :"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(4, 14)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(69, 14)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Login Time  :"
        '
        'LoginPersonName
        '
        Me.LoginPersonName.AutoSize = True
        Me.LoginPersonName.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginPersonName.ForeColor = System.Drawing.Color.Black
        Me.LoginPersonName.Location = New System.Drawing.Point(95, -1)
        Me.LoginPersonName.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LoginPersonName.Name = "LoginPersonName"
        Me.LoginPersonName.Size = New System.Drawing.Size(68, 14)
        Me.LoginPersonName.TabIndex = 2
        Me.LoginPersonName.Text = "Login Name :"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(4, 28)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(68, 14)
        Me.Label41.TabIndex = 4
        Me.Label41.Text = "System No.   :"
        '
        'LoginTime
        '
        Me.LoginTime.AutoSize = True
        Me.LoginTime.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginTime.ForeColor = System.Drawing.Color.Black
        Me.LoginTime.Location = New System.Drawing.Point(95, 15)
        Me.LoginTime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LoginTime.Name = "LoginTime"
        Me.LoginTime.Size = New System.Drawing.Size(36, 14)
        Me.LoginTime.TabIndex = 3
        Me.LoginTime.Text = "Time :"
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Size = New System.Drawing.Size(1452, 747)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Size = New System.Drawing.Size(1452, 747)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Size = New System.Drawing.Size(1452, 747)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage5.Size = New System.Drawing.Size(1452, 747)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Size = New System.Drawing.Size(1452, 747)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage7.Size = New System.Drawing.Size(1452, 747)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage8.Size = New System.Drawing.Size(1452, 747)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage9.Size = New System.Drawing.Size(1452, 747)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage10.Size = New System.Drawing.Size(1452, 747)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "TabPage10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(1452, 747)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "TabPage11"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(1452, 747)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "TabPage12"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(1452, 747)
        Me.TabPage13.TabIndex = 12
        Me.TabPage13.Text = "TabPage13"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(1452, 747)
        Me.TabPage14.TabIndex = 13
        Me.TabPage14.Text = "TabPage14"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'TabPage15
        '
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(1452, 747)
        Me.TabPage15.TabIndex = 14
        Me.TabPage15.Text = "TabPage15"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'Limit_Ref_TextBox
        '
        Me.Limit_Ref_TextBox.Location = New System.Drawing.Point(161, 149)
        Me.Limit_Ref_TextBox.Name = "Limit_Ref_TextBox"
        Me.Limit_Ref_TextBox.Size = New System.Drawing.Size(29, 22)
        Me.Limit_Ref_TextBox.TabIndex = 525
        Me.Limit_Ref_TextBox.Text = "20"
        '
        'DecRefAdjHeight_CheckBox
        '
        Me.DecRefAdjHeight_CheckBox.AutoSize = True
        Me.DecRefAdjHeight_CheckBox.Location = New System.Drawing.Point(301, 210)
        Me.DecRefAdjHeight_CheckBox.Name = "DecRefAdjHeight_CheckBox"
        Me.DecRefAdjHeight_CheckBox.Size = New System.Drawing.Size(159, 20)
        Me.DecRefAdjHeight_CheckBox.TabIndex = 523
        Me.DecRefAdjHeight_CheckBox.Text = "Doc Ref Adj Hgt When Enter"
        Me.DecRefAdjHeight_CheckBox.UseVisualStyleBackColor = True
        '
        'ReferenceHelp_CheckBox
        '
        Me.ReferenceHelp_CheckBox.AutoSize = True
        Me.ReferenceHelp_CheckBox.Checked = True
        Me.ReferenceHelp_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ReferenceHelp_CheckBox.Location = New System.Drawing.Point(21, 151)
        Me.ReferenceHelp_CheckBox.Name = "ReferenceHelp_CheckBox"
        Me.ReferenceHelp_CheckBox.Size = New System.Drawing.Size(129, 20)
        Me.ReferenceHelp_CheckBox.TabIndex = 522
        Me.ReferenceHelp_CheckBox.Text = "Reference Help/ Limit:"
        Me.ReferenceHelp_CheckBox.UseVisualStyleBackColor = True
        '
        'Custom_Option12
        '
        Me.Custom_Option12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Custom_Option12.FormattingEnabled = True
        Me.Custom_Option12.Location = New System.Drawing.Point(372, 166)
        Me.Custom_Option12.Margin = New System.Windows.Forms.Padding(4)
        Me.Custom_Option12.Name = "Custom_Option12"
        Me.Custom_Option12.Size = New System.Drawing.Size(208, 24)
        Me.Custom_Option12.TabIndex = 476
        '
        'Total_Help_GroupBox
        '
        Me.Total_Help_GroupBox.Controls.Add(Me.Panel4)
        Me.Total_Help_GroupBox.Location = New System.Drawing.Point(24, -1)
        Me.Total_Help_GroupBox.Name = "Total_Help_GroupBox"
        Me.Total_Help_GroupBox.Size = New System.Drawing.Size(976, 515)
        Me.Total_Help_GroupBox.TabIndex = 526
        Me.Total_Help_GroupBox.TabStop = False
        Me.Total_Help_GroupBox.Text = "Total Help"
        Me.Total_Help_GroupBox.UseCompatibleTextRendering = True
        '
        'Panel4
        '
        Me.Panel4.AutoScroll = True
        Me.Panel4.Controls.Add(Me.RNo_033)
        Me.Panel4.Controls.Add(Me.Priorty_TB_033)
        Me.Panel4.Controls.Add(Me.Total_help_TB_033)
        Me.Panel4.Controls.Add(Me.Total_help_CB_033)
        Me.Panel4.Controls.Add(Me.RNo_032)
        Me.Panel4.Controls.Add(Me.Priorty_TB_032)
        Me.Panel4.Controls.Add(Me.Total_help_TB_032)
        Me.Panel4.Controls.Add(Me.Total_help_CB_032)
        Me.Panel4.Controls.Add(Me.RNo_031)
        Me.Panel4.Controls.Add(Me.Priorty_TB_031)
        Me.Panel4.Controls.Add(Me.Total_help_TB_031)
        Me.Panel4.Controls.Add(Me.Total_help_CB_031)
        Me.Panel4.Controls.Add(Me.RNo_101)
        Me.Panel4.Controls.Add(Me.RNo_047)
        Me.Panel4.Controls.Add(Me.RNo_046)
        Me.Panel4.Controls.Add(Me.RNo_045)
        Me.Panel4.Controls.Add(Me.RNo_044)
        Me.Panel4.Controls.Add(Me.RNo_043)
        Me.Panel4.Controls.Add(Me.RNo_042)
        Me.Panel4.Controls.Add(Me.RNo_041)
        Me.Panel4.Controls.Add(Me.RNo_022)
        Me.Panel4.Controls.Add(Me.RNo_01)
        Me.Panel4.Controls.Add(Me.RNo_13)
        Me.Panel4.Controls.Add(Me.RNo_15)
        Me.Panel4.Controls.Add(Me.RNo_16)
        Me.Panel4.Controls.Add(Me.RNo_14)
        Me.Panel4.Controls.Add(Me.RNo_12)
        Me.Panel4.Controls.Add(Me.RNo_11)
        Me.Panel4.Controls.Add(Me.RNo_10)
        Me.Panel4.Controls.Add(Me.RNo_09)
        Me.Panel4.Controls.Add(Me.RNo_08)
        Me.Panel4.Controls.Add(Me.RNo_07)
        Me.Panel4.Controls.Add(Me.RNo_06)
        Me.Panel4.Controls.Add(Me.RNo_05)
        Me.Panel4.Controls.Add(Me.RNo_04)
        Me.Panel4.Controls.Add(Me.RNo_03)
        Me.Panel4.Controls.Add(Me.RNo_02)
        Me.Panel4.Controls.Add(Me.Priorty_TB_101)
        Me.Panel4.Controls.Add(Me.Total_help_TB_101)
        Me.Panel4.Controls.Add(Me.Total_help_CB_101)
        Me.Panel4.Controls.Add(Me.Priorty_TB_047)
        Me.Panel4.Controls.Add(Me.Priorty_TB_046)
        Me.Panel4.Controls.Add(Me.Total_help_TB_047)
        Me.Panel4.Controls.Add(Me.Total_help_TB_046)
        Me.Panel4.Controls.Add(Me.Total_help_CB_047)
        Me.Panel4.Controls.Add(Me.Total_help_CB_046)
        Me.Panel4.Controls.Add(Me.Priorty_TB_045)
        Me.Panel4.Controls.Add(Me.Priorty_TB_044)
        Me.Panel4.Controls.Add(Me.Priorty_TB_043)
        Me.Panel4.Controls.Add(Me.Priorty_TB_042)
        Me.Panel4.Controls.Add(Me.Priorty_TB_041)
        Me.Panel4.Controls.Add(Me.Priorty_TB_022)
        Me.Panel4.Controls.Add(Me.Priorty_TB_01)
        Me.Panel4.Controls.Add(Me.Priorty_TB_13)
        Me.Panel4.Controls.Add(Me.Priorty_TB_15)
        Me.Panel4.Controls.Add(Me.Priorty_TB_16)
        Me.Panel4.Controls.Add(Me.Priorty_TB_14)
        Me.Panel4.Controls.Add(Me.Priorty_TB_12)
        Me.Panel4.Controls.Add(Me.Priorty_TB_11)
        Me.Panel4.Controls.Add(Me.Priorty_TB_10)
        Me.Panel4.Controls.Add(Me.Priorty_TB_09)
        Me.Panel4.Controls.Add(Me.Priorty_TB_08)
        Me.Panel4.Controls.Add(Me.Priorty_TB_07)
        Me.Panel4.Controls.Add(Me.Priorty_TB_06)
        Me.Panel4.Controls.Add(Me.Priorty_TB_05)
        Me.Panel4.Controls.Add(Me.Priorty_TB_04)
        Me.Panel4.Controls.Add(Me.Priorty_TB_03)
        Me.Panel4.Controls.Add(Me.Priorty_TB_02)
        Me.Panel4.Controls.Add(Me.Total_help_TB_045)
        Me.Panel4.Controls.Add(Me.Total_help_TB_044)
        Me.Panel4.Controls.Add(Me.Total_help_TB_043)
        Me.Panel4.Controls.Add(Me.Total_help_TB_042)
        Me.Panel4.Controls.Add(Me.Total_help_TB_041)
        Me.Panel4.Controls.Add(Me.Total_help_CB_045)
        Me.Panel4.Controls.Add(Me.Total_help_CB_044)
        Me.Panel4.Controls.Add(Me.Total_help_CB_043)
        Me.Panel4.Controls.Add(Me.Total_help_CB_042)
        Me.Panel4.Controls.Add(Me.Total_help_CB_041)
        Me.Panel4.Controls.Add(Me.Total_help_TB_022)
        Me.Panel4.Controls.Add(Me.Total_help_CB_022)
        Me.Panel4.Controls.Add(Me.Total_help_TB_01)
        Me.Panel4.Controls.Add(Me.Total_help_CB_01)
        Me.Panel4.Controls.Add(Me.Total_help_TB_13)
        Me.Panel4.Controls.Add(Me.Total_help_CB_13)
        Me.Panel4.Controls.Add(Me.Total_help_TB_15)
        Me.Panel4.Controls.Add(Me.Total_help_CB_15)
        Me.Panel4.Controls.Add(Me.Total_help_TB_16)
        Me.Panel4.Controls.Add(Me.Total_help_TB_14)
        Me.Panel4.Controls.Add(Me.Total_help_TB_12)
        Me.Panel4.Controls.Add(Me.Total_help_TB_11)
        Me.Panel4.Controls.Add(Me.Total_help_TB_10)
        Me.Panel4.Controls.Add(Me.Total_help_TB_09)
        Me.Panel4.Controls.Add(Me.Total_help_TB_08)
        Me.Panel4.Controls.Add(Me.Total_help_TB_07)
        Me.Panel4.Controls.Add(Me.Total_help_TB_06)
        Me.Panel4.Controls.Add(Me.Total_help_TB_05)
        Me.Panel4.Controls.Add(Me.Total_help_TB_04)
        Me.Panel4.Controls.Add(Me.Total_help_TB_03)
        Me.Panel4.Controls.Add(Me.Total_help_TB_02)
        Me.Panel4.Controls.Add(Me.Total_help_CB_16)
        Me.Panel4.Controls.Add(Me.Total_help_CB_14)
        Me.Panel4.Controls.Add(Me.Total_help_CB_12)
        Me.Panel4.Controls.Add(Me.Total_help_CB_11)
        Me.Panel4.Controls.Add(Me.Total_help_CB_10)
        Me.Panel4.Controls.Add(Me.Total_help_CB_09)
        Me.Panel4.Controls.Add(Me.Total_help_CB_08)
        Me.Panel4.Controls.Add(Me.Total_help_CB_07)
        Me.Panel4.Controls.Add(Me.Total_help_CB_06)
        Me.Panel4.Controls.Add(Me.Total_help_CB_05)
        Me.Panel4.Controls.Add(Me.Total_help_CB_04)
        Me.Panel4.Controls.Add(Me.Total_help_CB_03)
        Me.Panel4.Controls.Add(Me.Enable_Total_Help_CB)
        Me.Panel4.Controls.Add(Me.Total_help_CB_02)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(3, 18)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(970, 494)
        Me.Panel4.TabIndex = 554
        '
        'RNo_033
        '
        Me.RNo_033.Enabled = False
        Me.RNo_033.Location = New System.Drawing.Point(401, 196)
        Me.RNo_033.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_033.Name = "RNo_033"
        Me.RNo_033.Size = New System.Drawing.Size(30, 22)
        Me.RNo_033.TabIndex = 631
        Me.RNo_033.Text = "55"
        '
        'Priorty_TB_033
        '
        Me.Priorty_TB_033.Location = New System.Drawing.Point(132, 198)
        Me.Priorty_TB_033.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_033.Name = "Priorty_TB_033"
        Me.Priorty_TB_033.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_033.TabIndex = 630
        Me.Priorty_TB_033.Text = "49"
        '
        'Total_help_TB_033
        '
        Me.Total_help_TB_033.Location = New System.Drawing.Point(240, 197)
        Me.Total_help_TB_033.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_033.Name = "Total_help_TB_033"
        Me.Total_help_TB_033.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_033.TabIndex = 629
        Me.Total_help_TB_033.Tag = "F_Net_Amount"
        '
        'Total_help_CB_033
        '
        Me.Total_help_CB_033.AutoSize = True
        Me.Total_help_CB_033.Checked = True
        Me.Total_help_CB_033.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_033.Location = New System.Drawing.Point(12, 201)
        Me.Total_help_CB_033.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_033.Name = "Total_help_CB_033"
        Me.Total_help_CB_033.Size = New System.Drawing.Size(60, 20)
        Me.Total_help_CB_033.TabIndex = 628
        Me.Total_help_CB_033.Text = "Net FC"
        Me.Total_help_CB_033.UseVisualStyleBackColor = True
        '
        'RNo_032
        '
        Me.RNo_032.Enabled = False
        Me.RNo_032.Location = New System.Drawing.Point(401, 169)
        Me.RNo_032.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_032.Name = "RNo_032"
        Me.RNo_032.Size = New System.Drawing.Size(30, 22)
        Me.RNo_032.TabIndex = 627
        Me.RNo_032.Text = "55"
        '
        'Priorty_TB_032
        '
        Me.Priorty_TB_032.Location = New System.Drawing.Point(132, 171)
        Me.Priorty_TB_032.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_032.Name = "Priorty_TB_032"
        Me.Priorty_TB_032.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_032.TabIndex = 626
        Me.Priorty_TB_032.Text = "47"
        '
        'Total_help_TB_032
        '
        Me.Total_help_TB_032.Location = New System.Drawing.Point(240, 170)
        Me.Total_help_TB_032.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_032.Name = "Total_help_TB_032"
        Me.Total_help_TB_032.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_032.TabIndex = 625
        Me.Total_help_TB_032.Tag = "F_Rounded"
        '
        'Total_help_CB_032
        '
        Me.Total_help_CB_032.AutoSize = True
        Me.Total_help_CB_032.Checked = True
        Me.Total_help_CB_032.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_032.Location = New System.Drawing.Point(12, 174)
        Me.Total_help_CB_032.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_032.Name = "Total_help_CB_032"
        Me.Total_help_CB_032.Size = New System.Drawing.Size(88, 20)
        Me.Total_help_CB_032.TabIndex = 624
        Me.Total_help_CB_032.Text = "Rounded FC"
        Me.Total_help_CB_032.UseVisualStyleBackColor = True
        '
        'RNo_031
        '
        Me.RNo_031.Enabled = False
        Me.RNo_031.Location = New System.Drawing.Point(400, 141)
        Me.RNo_031.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_031.Name = "RNo_031"
        Me.RNo_031.Size = New System.Drawing.Size(30, 22)
        Me.RNo_031.TabIndex = 623
        Me.RNo_031.Text = "55"
        '
        'Priorty_TB_031
        '
        Me.Priorty_TB_031.Location = New System.Drawing.Point(131, 143)
        Me.Priorty_TB_031.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_031.Name = "Priorty_TB_031"
        Me.Priorty_TB_031.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_031.TabIndex = 622
        Me.Priorty_TB_031.Text = "45"
        '
        'Total_help_TB_031
        '
        Me.Total_help_TB_031.Location = New System.Drawing.Point(239, 142)
        Me.Total_help_TB_031.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_031.Name = "Total_help_TB_031"
        Me.Total_help_TB_031.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_031.TabIndex = 621
        Me.Total_help_TB_031.Tag = "F_Total_Amount"
        '
        'Total_help_CB_031
        '
        Me.Total_help_CB_031.AutoSize = True
        Me.Total_help_CB_031.Checked = True
        Me.Total_help_CB_031.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_031.Location = New System.Drawing.Point(11, 146)
        Me.Total_help_CB_031.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_031.Name = "Total_help_CB_031"
        Me.Total_help_CB_031.Size = New System.Drawing.Size(67, 20)
        Me.Total_help_CB_031.TabIndex = 620
        Me.Total_help_CB_031.Text = "Total FC"
        Me.Total_help_CB_031.UseVisualStyleBackColor = True
        '
        'RNo_101
        '
        Me.RNo_101.Enabled = False
        Me.RNo_101.Location = New System.Drawing.Point(867, 223)
        Me.RNo_101.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_101.Name = "RNo_101"
        Me.RNo_101.Size = New System.Drawing.Size(30, 22)
        Me.RNo_101.TabIndex = 619
        Me.RNo_101.Text = "160"
        '
        'RNo_047
        '
        Me.RNo_047.Enabled = False
        Me.RNo_047.Location = New System.Drawing.Point(398, 430)
        Me.RNo_047.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_047.Name = "RNo_047"
        Me.RNo_047.Size = New System.Drawing.Size(30, 22)
        Me.RNo_047.TabIndex = 618
        Me.RNo_047.Text = "100"
        '
        'RNo_046
        '
        Me.RNo_046.Enabled = False
        Me.RNo_046.Location = New System.Drawing.Point(398, 404)
        Me.RNo_046.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_046.Name = "RNo_046"
        Me.RNo_046.Size = New System.Drawing.Size(30, 22)
        Me.RNo_046.TabIndex = 617
        Me.RNo_046.Text = "90"
        '
        'RNo_045
        '
        Me.RNo_045.Enabled = False
        Me.RNo_045.Location = New System.Drawing.Point(397, 379)
        Me.RNo_045.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_045.Name = "RNo_045"
        Me.RNo_045.Size = New System.Drawing.Size(30, 22)
        Me.RNo_045.TabIndex = 616
        Me.RNo_045.Text = "100"
        '
        'RNo_044
        '
        Me.RNo_044.Enabled = False
        Me.RNo_044.Location = New System.Drawing.Point(397, 352)
        Me.RNo_044.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_044.Name = "RNo_044"
        Me.RNo_044.Size = New System.Drawing.Size(30, 22)
        Me.RNo_044.TabIndex = 615
        Me.RNo_044.Text = "90"
        '
        'RNo_043
        '
        Me.RNo_043.Enabled = False
        Me.RNo_043.Location = New System.Drawing.Point(397, 326)
        Me.RNo_043.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_043.Name = "RNo_043"
        Me.RNo_043.Size = New System.Drawing.Size(30, 22)
        Me.RNo_043.TabIndex = 614
        Me.RNo_043.Text = "80"
        '
        'RNo_042
        '
        Me.RNo_042.Enabled = False
        Me.RNo_042.Location = New System.Drawing.Point(397, 299)
        Me.RNo_042.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_042.Name = "RNo_042"
        Me.RNo_042.Size = New System.Drawing.Size(30, 22)
        Me.RNo_042.TabIndex = 613
        Me.RNo_042.Text = "70"
        '
        'RNo_041
        '
        Me.RNo_041.Enabled = False
        Me.RNo_041.Location = New System.Drawing.Point(397, 273)
        Me.RNo_041.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_041.Name = "RNo_041"
        Me.RNo_041.Size = New System.Drawing.Size(30, 22)
        Me.RNo_041.TabIndex = 612
        Me.RNo_041.Text = "60"
        '
        'RNo_022
        '
        Me.RNo_022.Enabled = False
        Me.RNo_022.Location = New System.Drawing.Point(400, 57)
        Me.RNo_022.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_022.Name = "RNo_022"
        Me.RNo_022.Size = New System.Drawing.Size(30, 22)
        Me.RNo_022.TabIndex = 611
        Me.RNo_022.Text = "20"
        '
        'RNo_01
        '
        Me.RNo_01.Enabled = False
        Me.RNo_01.Location = New System.Drawing.Point(400, 31)
        Me.RNo_01.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_01.Name = "RNo_01"
        Me.RNo_01.Size = New System.Drawing.Size(30, 22)
        Me.RNo_01.TabIndex = 610
        Me.RNo_01.Text = "10"
        '
        'RNo_13
        '
        Me.RNo_13.Enabled = False
        Me.RNo_13.Location = New System.Drawing.Point(866, 300)
        Me.RNo_13.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_13.Name = "RNo_13"
        Me.RNo_13.Size = New System.Drawing.Size(30, 22)
        Me.RNo_13.TabIndex = 609
        Me.RNo_13.Text = "190"
        '
        'RNo_15
        '
        Me.RNo_15.Enabled = False
        Me.RNo_15.Location = New System.Drawing.Point(866, 352)
        Me.RNo_15.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_15.Name = "RNo_15"
        Me.RNo_15.Size = New System.Drawing.Size(30, 22)
        Me.RNo_15.TabIndex = 608
        Me.RNo_15.Text = "210"
        '
        'RNo_16
        '
        Me.RNo_16.Enabled = False
        Me.RNo_16.Location = New System.Drawing.Point(866, 380)
        Me.RNo_16.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_16.Name = "RNo_16"
        Me.RNo_16.Size = New System.Drawing.Size(30, 22)
        Me.RNo_16.TabIndex = 607
        Me.RNo_16.Text = "220"
        '
        'RNo_14
        '
        Me.RNo_14.Enabled = False
        Me.RNo_14.Location = New System.Drawing.Point(866, 325)
        Me.RNo_14.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_14.Name = "RNo_14"
        Me.RNo_14.Size = New System.Drawing.Size(30, 22)
        Me.RNo_14.TabIndex = 606
        Me.RNo_14.Text = "200"
        '
        'RNo_12
        '
        Me.RNo_12.Enabled = False
        Me.RNo_12.Location = New System.Drawing.Point(866, 276)
        Me.RNo_12.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_12.Name = "RNo_12"
        Me.RNo_12.Size = New System.Drawing.Size(30, 22)
        Me.RNo_12.TabIndex = 605
        Me.RNo_12.Text = "180"
        '
        'RNo_11
        '
        Me.RNo_11.Enabled = False
        Me.RNo_11.Location = New System.Drawing.Point(866, 250)
        Me.RNo_11.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_11.Name = "RNo_11"
        Me.RNo_11.Size = New System.Drawing.Size(30, 22)
        Me.RNo_11.TabIndex = 604
        Me.RNo_11.Text = "170"
        '
        'RNo_10
        '
        Me.RNo_10.Enabled = False
        Me.RNo_10.Location = New System.Drawing.Point(866, 199)
        Me.RNo_10.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_10.Name = "RNo_10"
        Me.RNo_10.Size = New System.Drawing.Size(30, 22)
        Me.RNo_10.TabIndex = 603
        Me.RNo_10.Text = "160"
        '
        'RNo_09
        '
        Me.RNo_09.Enabled = False
        Me.RNo_09.Location = New System.Drawing.Point(870, 139)
        Me.RNo_09.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_09.Name = "RNo_09"
        Me.RNo_09.Size = New System.Drawing.Size(30, 22)
        Me.RNo_09.TabIndex = 602
        Me.RNo_09.Text = "150"
        '
        'RNo_08
        '
        Me.RNo_08.Enabled = False
        Me.RNo_08.Location = New System.Drawing.Point(870, 112)
        Me.RNo_08.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_08.Name = "RNo_08"
        Me.RNo_08.Size = New System.Drawing.Size(30, 22)
        Me.RNo_08.TabIndex = 601
        Me.RNo_08.Text = "140"
        '
        'RNo_07
        '
        Me.RNo_07.Enabled = False
        Me.RNo_07.Location = New System.Drawing.Point(870, 83)
        Me.RNo_07.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_07.Name = "RNo_07"
        Me.RNo_07.Size = New System.Drawing.Size(30, 22)
        Me.RNo_07.TabIndex = 600
        Me.RNo_07.Text = "130"
        '
        'RNo_06
        '
        Me.RNo_06.Enabled = False
        Me.RNo_06.Location = New System.Drawing.Point(870, 59)
        Me.RNo_06.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_06.Name = "RNo_06"
        Me.RNo_06.Size = New System.Drawing.Size(30, 22)
        Me.RNo_06.TabIndex = 599
        Me.RNo_06.Text = "120"
        '
        'RNo_05
        '
        Me.RNo_05.Enabled = False
        Me.RNo_05.Location = New System.Drawing.Point(870, 33)
        Me.RNo_05.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_05.Name = "RNo_05"
        Me.RNo_05.Size = New System.Drawing.Size(30, 22)
        Me.RNo_05.TabIndex = 598
        Me.RNo_05.Text = "110"
        '
        'RNo_04
        '
        Me.RNo_04.Enabled = False
        Me.RNo_04.Location = New System.Drawing.Point(398, 243)
        Me.RNo_04.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_04.Name = "RNo_04"
        Me.RNo_04.Size = New System.Drawing.Size(30, 22)
        Me.RNo_04.TabIndex = 597
        Me.RNo_04.Text = "50"
        '
        'RNo_03
        '
        Me.RNo_03.Enabled = False
        Me.RNo_03.Location = New System.Drawing.Point(400, 110)
        Me.RNo_03.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_03.Name = "RNo_03"
        Me.RNo_03.Size = New System.Drawing.Size(30, 22)
        Me.RNo_03.TabIndex = 596
        Me.RNo_03.Text = "40"
        '
        'RNo_02
        '
        Me.RNo_02.Enabled = False
        Me.RNo_02.Location = New System.Drawing.Point(400, 83)
        Me.RNo_02.Margin = New System.Windows.Forms.Padding(4)
        Me.RNo_02.Name = "RNo_02"
        Me.RNo_02.Size = New System.Drawing.Size(30, 22)
        Me.RNo_02.TabIndex = 595
        Me.RNo_02.Text = "30"
        '
        'Priorty_TB_101
        '
        Me.Priorty_TB_101.Location = New System.Drawing.Point(598, 225)
        Me.Priorty_TB_101.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_101.Name = "Priorty_TB_101"
        Me.Priorty_TB_101.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_101.TabIndex = 594
        Me.Priorty_TB_101.Text = "160"
        '
        'Total_help_TB_101
        '
        Me.Total_help_TB_101.Location = New System.Drawing.Point(706, 224)
        Me.Total_help_TB_101.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_101.Name = "Total_help_TB_101"
        Me.Total_help_TB_101.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_101.TabIndex = 593
        Me.Total_help_TB_101.Tag = "TCS_Amt"
        '
        'Total_help_CB_101
        '
        Me.Total_help_CB_101.AutoSize = True
        Me.Total_help_CB_101.Checked = True
        Me.Total_help_CB_101.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_101.Location = New System.Drawing.Point(481, 227)
        Me.Total_help_CB_101.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_101.Name = "Total_help_CB_101"
        Me.Total_help_CB_101.Size = New System.Drawing.Size(70, 20)
        Me.Total_help_CB_101.TabIndex = 592
        Me.Total_help_CB_101.Text = "Add TCS"
        Me.Total_help_CB_101.UseVisualStyleBackColor = True
        '
        'Priorty_TB_047
        '
        Me.Priorty_TB_047.Location = New System.Drawing.Point(132, 433)
        Me.Priorty_TB_047.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_047.Name = "Priorty_TB_047"
        Me.Priorty_TB_047.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_047.TabIndex = 591
        Me.Priorty_TB_047.Text = "100"
        '
        'Priorty_TB_046
        '
        Me.Priorty_TB_046.Location = New System.Drawing.Point(132, 407)
        Me.Priorty_TB_046.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_046.Name = "Priorty_TB_046"
        Me.Priorty_TB_046.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_046.TabIndex = 590
        Me.Priorty_TB_046.Text = "90"
        '
        'Total_help_TB_047
        '
        Me.Total_help_TB_047.Location = New System.Drawing.Point(240, 432)
        Me.Total_help_TB_047.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_047.Name = "Total_help_TB_047"
        Me.Total_help_TB_047.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_047.TabIndex = 589
        '
        'Total_help_TB_046
        '
        Me.Total_help_TB_046.Location = New System.Drawing.Point(240, 406)
        Me.Total_help_TB_046.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_046.Name = "Total_help_TB_046"
        Me.Total_help_TB_046.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_046.TabIndex = 588
        '
        'Total_help_CB_047
        '
        Me.Total_help_CB_047.AutoSize = True
        Me.Total_help_CB_047.Checked = True
        Me.Total_help_CB_047.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_047.Location = New System.Drawing.Point(12, 432)
        Me.Total_help_CB_047.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_047.Name = "Total_help_CB_047"
        Me.Total_help_CB_047.Size = New System.Drawing.Size(106, 20)
        Me.Total_help_CB_047.TabIndex = 587
        Me.Total_help_CB_047.Text = "SCess_NAmount"
        Me.Total_help_CB_047.UseVisualStyleBackColor = True
        '
        'Total_help_CB_046
        '
        Me.Total_help_CB_046.AutoSize = True
        Me.Total_help_CB_046.Checked = True
        Me.Total_help_CB_046.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_046.Location = New System.Drawing.Point(12, 409)
        Me.Total_help_CB_046.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_046.Name = "Total_help_CB_046"
        Me.Total_help_CB_046.Size = New System.Drawing.Size(99, 20)
        Me.Total_help_CB_046.TabIndex = 586
        Me.Total_help_CB_046.Text = "Cess_NAmount"
        Me.Total_help_CB_046.UseVisualStyleBackColor = True
        '
        'Priorty_TB_045
        '
        Me.Priorty_TB_045.Location = New System.Drawing.Point(131, 382)
        Me.Priorty_TB_045.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_045.Name = "Priorty_TB_045"
        Me.Priorty_TB_045.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_045.TabIndex = 585
        Me.Priorty_TB_045.Text = "100"
        '
        'Priorty_TB_044
        '
        Me.Priorty_TB_044.Location = New System.Drawing.Point(131, 355)
        Me.Priorty_TB_044.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_044.Name = "Priorty_TB_044"
        Me.Priorty_TB_044.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_044.TabIndex = 584
        Me.Priorty_TB_044.Text = "90"
        '
        'Priorty_TB_043
        '
        Me.Priorty_TB_043.Location = New System.Drawing.Point(131, 329)
        Me.Priorty_TB_043.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_043.Name = "Priorty_TB_043"
        Me.Priorty_TB_043.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_043.TabIndex = 583
        Me.Priorty_TB_043.Text = "80"
        '
        'Priorty_TB_042
        '
        Me.Priorty_TB_042.Location = New System.Drawing.Point(131, 302)
        Me.Priorty_TB_042.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_042.Name = "Priorty_TB_042"
        Me.Priorty_TB_042.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_042.TabIndex = 582
        Me.Priorty_TB_042.Text = "70"
        '
        'Priorty_TB_041
        '
        Me.Priorty_TB_041.Location = New System.Drawing.Point(131, 276)
        Me.Priorty_TB_041.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_041.Name = "Priorty_TB_041"
        Me.Priorty_TB_041.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_041.TabIndex = 581
        Me.Priorty_TB_041.Text = "60"
        '
        'Priorty_TB_022
        '
        Me.Priorty_TB_022.Location = New System.Drawing.Point(131, 59)
        Me.Priorty_TB_022.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_022.Name = "Priorty_TB_022"
        Me.Priorty_TB_022.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_022.TabIndex = 580
        Me.Priorty_TB_022.Text = "20"
        '
        'Priorty_TB_01
        '
        Me.Priorty_TB_01.Location = New System.Drawing.Point(131, 33)
        Me.Priorty_TB_01.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_01.Name = "Priorty_TB_01"
        Me.Priorty_TB_01.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_01.TabIndex = 579
        Me.Priorty_TB_01.Text = "10"
        '
        'Priorty_TB_13
        '
        Me.Priorty_TB_13.Location = New System.Drawing.Point(597, 302)
        Me.Priorty_TB_13.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_13.Name = "Priorty_TB_13"
        Me.Priorty_TB_13.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_13.TabIndex = 578
        Me.Priorty_TB_13.Text = "190"
        '
        'Priorty_TB_15
        '
        Me.Priorty_TB_15.Location = New System.Drawing.Point(597, 354)
        Me.Priorty_TB_15.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_15.Name = "Priorty_TB_15"
        Me.Priorty_TB_15.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_15.TabIndex = 577
        Me.Priorty_TB_15.Text = "210"
        '
        'Priorty_TB_16
        '
        Me.Priorty_TB_16.Location = New System.Drawing.Point(597, 382)
        Me.Priorty_TB_16.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_16.Name = "Priorty_TB_16"
        Me.Priorty_TB_16.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_16.TabIndex = 576
        Me.Priorty_TB_16.Text = "220"
        '
        'Priorty_TB_14
        '
        Me.Priorty_TB_14.Location = New System.Drawing.Point(597, 327)
        Me.Priorty_TB_14.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_14.Name = "Priorty_TB_14"
        Me.Priorty_TB_14.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_14.TabIndex = 575
        Me.Priorty_TB_14.Text = "200"
        '
        'Priorty_TB_12
        '
        Me.Priorty_TB_12.Location = New System.Drawing.Point(597, 278)
        Me.Priorty_TB_12.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_12.Name = "Priorty_TB_12"
        Me.Priorty_TB_12.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_12.TabIndex = 574
        Me.Priorty_TB_12.Text = "180"
        '
        'Priorty_TB_11
        '
        Me.Priorty_TB_11.Location = New System.Drawing.Point(597, 252)
        Me.Priorty_TB_11.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_11.Name = "Priorty_TB_11"
        Me.Priorty_TB_11.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_11.TabIndex = 573
        Me.Priorty_TB_11.Text = "170"
        '
        'Priorty_TB_10
        '
        Me.Priorty_TB_10.Location = New System.Drawing.Point(597, 201)
        Me.Priorty_TB_10.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_10.Name = "Priorty_TB_10"
        Me.Priorty_TB_10.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_10.TabIndex = 572
        Me.Priorty_TB_10.Text = "160"
        '
        'Priorty_TB_09
        '
        Me.Priorty_TB_09.Enabled = False
        Me.Priorty_TB_09.Location = New System.Drawing.Point(601, 141)
        Me.Priorty_TB_09.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_09.Name = "Priorty_TB_09"
        Me.Priorty_TB_09.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_09.TabIndex = 571
        Me.Priorty_TB_09.Text = "150"
        '
        'Priorty_TB_08
        '
        Me.Priorty_TB_08.Enabled = False
        Me.Priorty_TB_08.Location = New System.Drawing.Point(601, 114)
        Me.Priorty_TB_08.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_08.Name = "Priorty_TB_08"
        Me.Priorty_TB_08.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_08.TabIndex = 570
        Me.Priorty_TB_08.Text = "140"
        '
        'Priorty_TB_07
        '
        Me.Priorty_TB_07.Enabled = False
        Me.Priorty_TB_07.Location = New System.Drawing.Point(601, 85)
        Me.Priorty_TB_07.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_07.Name = "Priorty_TB_07"
        Me.Priorty_TB_07.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_07.TabIndex = 569
        Me.Priorty_TB_07.Text = "130"
        '
        'Priorty_TB_06
        '
        Me.Priorty_TB_06.Enabled = False
        Me.Priorty_TB_06.Location = New System.Drawing.Point(601, 61)
        Me.Priorty_TB_06.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_06.Name = "Priorty_TB_06"
        Me.Priorty_TB_06.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_06.TabIndex = 568
        Me.Priorty_TB_06.Text = "120"
        '
        'Priorty_TB_05
        '
        Me.Priorty_TB_05.Enabled = False
        Me.Priorty_TB_05.Location = New System.Drawing.Point(601, 35)
        Me.Priorty_TB_05.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_05.Name = "Priorty_TB_05"
        Me.Priorty_TB_05.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_05.TabIndex = 567
        Me.Priorty_TB_05.Text = "110"
        '
        'Priorty_TB_04
        '
        Me.Priorty_TB_04.Location = New System.Drawing.Point(132, 246)
        Me.Priorty_TB_04.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_04.Name = "Priorty_TB_04"
        Me.Priorty_TB_04.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_04.TabIndex = 566
        Me.Priorty_TB_04.Text = "50"
        '
        'Priorty_TB_03
        '
        Me.Priorty_TB_03.Enabled = False
        Me.Priorty_TB_03.Location = New System.Drawing.Point(131, 112)
        Me.Priorty_TB_03.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_03.Name = "Priorty_TB_03"
        Me.Priorty_TB_03.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_03.TabIndex = 565
        Me.Priorty_TB_03.Text = "40"
        '
        'Priorty_TB_02
        '
        Me.Priorty_TB_02.Enabled = False
        Me.Priorty_TB_02.Location = New System.Drawing.Point(131, 85)
        Me.Priorty_TB_02.Margin = New System.Windows.Forms.Padding(4)
        Me.Priorty_TB_02.Name = "Priorty_TB_02"
        Me.Priorty_TB_02.Size = New System.Drawing.Size(30, 22)
        Me.Priorty_TB_02.TabIndex = 564
        Me.Priorty_TB_02.Text = "30"
        '
        'Total_help_TB_045
        '
        Me.Total_help_TB_045.Location = New System.Drawing.Point(239, 381)
        Me.Total_help_TB_045.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_045.Name = "Total_help_TB_045"
        Me.Total_help_TB_045.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_045.TabIndex = 563
        Me.Total_help_TB_045.Tag = "value_details_total_cess_value_MA"
        '
        'Total_help_TB_044
        '
        Me.Total_help_TB_044.Location = New System.Drawing.Point(239, 354)
        Me.Total_help_TB_044.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_044.Name = "Total_help_TB_044"
        Me.Total_help_TB_044.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_044.TabIndex = 562
        Me.Total_help_TB_044.Tag = "value_details_total_cess_value_of_state"
        '
        'Total_help_TB_043
        '
        Me.Total_help_TB_043.Location = New System.Drawing.Point(239, 328)
        Me.Total_help_TB_043.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_043.Name = "Total_help_TB_043"
        Me.Total_help_TB_043.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_043.TabIndex = 561
        Me.Total_help_TB_043.Tag = "value_details_total_igst_value"
        '
        'Total_help_TB_042
        '
        Me.Total_help_TB_042.Location = New System.Drawing.Point(239, 301)
        Me.Total_help_TB_042.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_042.Name = "Total_help_TB_042"
        Me.Total_help_TB_042.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_042.TabIndex = 560
        Me.Total_help_TB_042.Tag = "value_details_total_sgst_value"
        '
        'Total_help_TB_041
        '
        Me.Total_help_TB_041.Location = New System.Drawing.Point(239, 275)
        Me.Total_help_TB_041.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_TB_041.Name = "Total_help_TB_041"
        Me.Total_help_TB_041.Size = New System.Drawing.Size(131, 22)
        Me.Total_help_TB_041.TabIndex = 559
        Me.Total_help_TB_041.Tag = "value_details_total_cgst_value"
        '
        'Total_help_CB_045
        '
        Me.Total_help_CB_045.AutoSize = True
        Me.Total_help_CB_045.Checked = True
        Me.Total_help_CB_045.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_045.Location = New System.Drawing.Point(11, 381)
        Me.Total_help_CB_045.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_045.Name = "Total_help_CB_045"
        Me.Total_help_CB_045.Size = New System.Drawing.Size(55, 20)
        Me.Total_help_CB_045.TabIndex = 558
        Me.Total_help_CB_045.Text = "CESS"
        Me.Total_help_CB_045.UseVisualStyleBackColor = True
        '
        'Total_help_CB_044
        '
        Me.Total_help_CB_044.AutoSize = True
        Me.Total_help_CB_044.Checked = True
        Me.Total_help_CB_044.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_044.Location = New System.Drawing.Point(11, 357)
        Me.Total_help_CB_044.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_044.Name = "Total_help_CB_044"
        Me.Total_help_CB_044.Size = New System.Drawing.Size(73, 20)
        Me.Total_help_CB_044.TabIndex = 557
        Me.Total_help_CB_044.Text = "StateCess"
        Me.Total_help_CB_044.UseVisualStyleBackColor = True
        '
        'Total_help_CB_043
        '
        Me.Total_help_CB_043.AutoSize = True
        Me.Total_help_CB_043.Checked = True
        Me.Total_help_CB_043.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Total_help_CB_043.Location = New System.Drawing.Point(11, 331)
        Me.Total_help_CB_043.Margin = New System.Windows.Forms.Padding(4)
        Me.Total_help_CB_043.Name = "Total_help_CB_043"
        Me.Total_help_CB_043.Size = New System.Drawing.Size(51, 20)
        Me.Total_help_CB_043.TabIndex = 556
    End Sub
End Class
