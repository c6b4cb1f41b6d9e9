Partial Class Report
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle261 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle262 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle263 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle264 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle265 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle266 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle267 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle268 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle269 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle270 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle271 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle272 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle273 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle274 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle275 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle276 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle277 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()

        CSDG_FontName_CoBox.Text = "Consolas"
        Label52.AutoSize = True
        Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label52.Location = New System.Drawing.Point(872, 13)
        Label52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(44, 13)
        Label52.TabIndex = 452
        Label52.Text = "F Name"
        CSDG_Font_CoBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CSDG_Font_CoBox.FormattingEnabled = True
        CSDG_Font_CoBox.Items.AddRange(New Object() {"10", "11", "12", "13", "14", "15"})
        CSDG_Font_CoBox.Location = New System.Drawing.Point(781, 9)
        CSDG_Font_CoBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CSDG_Font_CoBox.Name = "CSDG_Font_CoBox"
        CSDG_Font_CoBox.Size = New System.Drawing.Size(55, 21)
        CSDG_Font_CoBox.TabIndex = 450
        CSDG_Font_CoBox.Text = "10"
        Label53.AutoSize = True
        Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label53.Location = New System.Drawing.Point(728, 13)
        Label53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(51, 13)
        Label53.TabIndex = 451
        Label53.Text = "Font Size"
        ReportSame_Label.AutoSize = True
        ReportSame_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ReportSame_Label.Location = New System.Drawing.Point(115, 11)
        ReportSame_Label.Name = "ReportSame_Label"
        ReportSame_Label.Size = New System.Drawing.Size(48, 16)
        ReportSame_Label.TabIndex = 449
        ReportSame_Label.Text = "Report"
        Save_PRS2_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Save_PRS2_Button.Location = New System.Drawing.Point(5, 7)
        Save_PRS2_Button.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Save_PRS2_Button.Name = "Save_PRS2_Button"
        Save_PRS2_Button.Size = New System.Drawing.Size(100, 23)
        Save_PRS2_Button.TabIndex = 447
        Save_PRS2_Button.Tag = "New"
        Save_PRS2_Button.Text = "Save"
        Save_PRS2_Button.UseVisualStyleBackColor = True
        CustomSetting_DG.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle261.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle261.BackColor = System.Drawing.Color.Cyan
        DataGridViewCellStyle261.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle261.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle261.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle261.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle261.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        CustomSetting_DG.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle261
        CustomSetting_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        CustomSetting_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {CSD_Title, CSD_Visible, CSD_C01, CSD_Join_01, CSD_C02, CSD_Join_02, CSD_C03, CSD_Width, CSD_Format, CSD_Align, CSD_Total, CSD_PrtWidth})
        CustomSetting_DG.EnableHeadersVisualStyles = False
        CustomSetting_DG.Location = New System.Drawing.Point(3, 40)
        CustomSetting_DG.Name = "CustomSetting_DG"
        DataGridViewCellStyle262.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle262.BackColor = System.Drawing.Color.Cyan
        DataGridViewCellStyle262.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle262.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle262.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle262.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle262.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        CustomSetting_DG.RowHeadersDefaultCellStyle = DataGridViewCellStyle262
        CustomSetting_DG.RowHeadersWidth = 30
        CustomSetting_DG.Size = New System.Drawing.Size(1136, 174)
        CustomSetting_DG.TabIndex = 446
        CSD_Title.HeaderText = "Title"
        CSD_Title.Name = "CSD_Title"
        CSD_Title.Width = 300
        CSD_Visible.HeaderText = "Visible"
        CSD_Visible.Name = "CSD_Visible"
        CSD_Visible.ReadOnly = True
        CSD_Visible.Width = 70
        CSD_C01.HeaderText = "Col No"
        CSD_C01.Name = "CSD_C01"
        CSD_C01.Width = 70
        CSD_Join_01.HeaderText = "Join"
        CSD_Join_01.Name = "CSD_Join_01"
        CSD_Join_01.Width = 70
        CSD_C02.HeaderText = "Col No"
        CSD_C02.Name = "CSD_C02"
        CSD_C02.Width = 70
        CSD_Join_02.HeaderText = "Join"
        CSD_Join_02.Name = "CSD_Join_02"
        CSD_Join_02.Width = 70
        CSD_C03.HeaderText = "Col No"
        CSD_C03.Name = "CSD_C03"
        CSD_C03.Width = 70
        CSD_Width.HeaderText = "Width"
        CSD_Width.Name = "CSD_Width"
        CSD_Width.ReadOnly = True
        CSD_Width.Width = 70
        CSD_Format.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CSD_Format.HeaderText = "Chg/Format"
        CSD_Format.Items.AddRange(New Object() {"", "yyyy-MM-dd", "dd-MM-yyyy", "UQC-FULLFORM", "IN_#,##0.00", "IN_#,##0"})
        CSD_Format.Name = "CSD_Format"
        CSD_Format.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        CSD_Format.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        CSD_Align.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CSD_Align.HeaderText = "Align"
        CSD_Align.Items.AddRange(New Object() {"", "Center", "Far", "Near"})
        CSD_Align.Name = "CSD_Align"
        CSD_Align.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        CSD_Align.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        CSD_Align.Width = 70
        CSD_Total.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        CSD_Total.HeaderText = "Total"
        CSD_Total.Items.AddRange(New Object() {"", "YES", "NO"})
        CSD_Total.Name = "CSD_Total"
        CSD_Total.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        CSD_Total.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        CSD_Total.Width = 70
        CSD_PrtWidth.HeaderText = "Prn Width"
        CSD_PrtWidth.Name = "CSD_PrtWidth"
        TabPage34.Controls.Add(Me.CUPR_DG_CustView)
        TabPage34.Location = New System.Drawing.Point(4, 22)
        TabPage34.Name = "TabPage34"
        TabPage34.Padding = New System.Windows.Forms.Padding(3)
        TabPage34.Size = New System.Drawing.Size(1152, 406)
        TabPage34.TabIndex = 1
        TabPage34.Text = "TabPage34"
        TabPage34.UseVisualStyleBackColor = True
        CUPR_DG_CustView.BackgroundColor = System.Drawing.Color.PapayaWhip
        DataGridViewCellStyle263.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle263.BackColor = System.Drawing.Color.LemonChiffon
        DataGridViewCellStyle263.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle263.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle263.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle263.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle263.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        CUPR_DG_CustView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle263
        CUPR_DG_CustView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        CUPR_DG_CustView.EnableHeadersVisualStyles = False
        CUPR_DG_CustView.Location = New System.Drawing.Point(22, 32)
        CUPR_DG_CustView.Name = "CUPR_DG_CustView"
        DataGridViewCellStyle264.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle264.BackColor = System.Drawing.Color.LemonChiffon
        DataGridViewCellStyle264.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle264.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle264.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle264.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle264.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        CUPR_DG_CustView.RowHeadersDefaultCellStyle = DataGridViewCellStyle264
        CUPR_DG_CustView.Size = New System.Drawing.Size(771, 251)
        CUPR_DG_CustView.TabIndex = 6
        TabPage35.Controls.Add(Me.CUPR_DG_View)
        TabPage35.Location = New System.Drawing.Point(4, 22)
        TabPage35.Name = "TabPage35"
        TabPage35.Padding = New System.Windows.Forms.Padding(3)
        TabPage35.Size = New System.Drawing.Size(1152, 406)
        TabPage35.TabIndex = 2
        TabPage35.Text = "TabPage35"
        TabPage35.UseVisualStyleBackColor = True
        CUPR_DG_View.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        CUPR_DG_View.Location = New System.Drawing.Point(238, 91)
        CUPR_DG_View.Name = "CUPR_DG_View"
        CUPR_DG_View.Size = New System.Drawing.Size(630, 233)
        CUPR_DG_View.TabIndex = 5
        TabPage36.Controls.Add(Me.CUPR_DG_Main)
        TabPage36.Location = New System.Drawing.Point(4, 22)
        TabPage36.Name = "TabPage36"
        TabPage36.Padding = New System.Windows.Forms.Padding(3)
        TabPage36.Size = New System.Drawing.Size(1152, 406)
        TabPage36.TabIndex = 3
        TabPage36.Text = "TabPage36"
        TabPage36.UseVisualStyleBackColor = True
        CUPR_DG_Main.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        CUPR_DG_Main.Location = New System.Drawing.Point(275, 52)
        CUPR_DG_Main.Name = "CUPR_DG_Main"
        CUPR_DG_Main.Size = New System.Drawing.Size(722, 251)
        CUPR_DG_Main.TabIndex = 4
        GSTR2_TabControl.Controls.Add(Me.TabPage19)
        GSTR2_TabControl.Controls.Add(Me.TabPage21)
        GSTR2_TabControl.Controls.Add(Me.TabPage30)
        GSTR2_TabControl.Location = New System.Drawing.Point(26, 28)
        GSTR2_TabControl.Name = "GSTR2_TabControl"
        GSTR2_TabControl.SelectedIndex = 0
        GSTR2_TabControl.Size = New System.Drawing.Size(709, 228)
        GSTR2_TabControl.TabIndex = 3
        TabPage19.Controls.Add(Me.G2_B2B_DG)
        TabPage19.Location = New System.Drawing.Point(4, 22)
        TabPage19.Name = "TabPage19"
        TabPage19.Padding = New System.Windows.Forms.Padding(3)
        TabPage19.Size = New System.Drawing.Size(701, 202)
        TabPage19.TabIndex = 0
        TabPage19.Text = "B2B"
        TabPage19.UseVisualStyleBackColor = True
        G2_B2B_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        G2_B2B_DG.Location = New System.Drawing.Point(3, 67)
        G2_B2B_DG.Name = "G2_B2B_DG"
        G2_B2B_DG.Size = New System.Drawing.Size(801, 370)
        G2_B2B_DG.TabIndex = 0
        TabPage21.Controls.Add(Me.G2_Summary_DG)
        TabPage21.Location = New System.Drawing.Point(4, 22)
        TabPage21.Name = "TabPage21"
        TabPage21.Padding = New System.Windows.Forms.Padding(3)
        TabPage21.Size = New System.Drawing.Size(701, 202)
        TabPage21.TabIndex = 1
        TabPage21.Text = "Summary"
        TabPage21.UseVisualStyleBackColor = True
        G2_Summary_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        G2_Summary_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {G2Summ_GSTIN, DataGridViewTextBoxColumn2, G2Summ_NoofInvoice, G2Summ_TotalTax, G2Summ_IGST, G2Summ_CGST, G2Summ_SGST, G2Summ_CESS})
        G2_Summary_DG.Location = New System.Drawing.Point(15, 39)
        G2_Summary_DG.Name = "G2_Summary_DG"
        G2_Summary_DG.RowTemplate.Height = 24
        G2_Summary_DG.Size = New System.Drawing.Size(780, 192)
        G2_Summary_DG.TabIndex = 3
        G2Summ_GSTIN.HeaderText = "GSTIN"
        G2Summ_GSTIN.Name = "G2Summ_GSTIN"
        G2Summ_GSTIN.Width = 200
        DataGridViewTextBoxColumn2.HeaderText = "Receiver Name"
        DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        DataGridViewTextBoxColumn2.Width = 350
        G2Summ_NoofInvoice.HeaderText = "No. of Invoices"
        G2Summ_NoofInvoice.Name = "G2Summ_NoofInvoice"
        G2Summ_TotalTax.HeaderText = "Total Taxable Value"
        G2Summ_TotalTax.Name = "G2Summ_TotalTax"
        G2Summ_TotalTax.Width = 170
        G2Summ_IGST.HeaderText = "Integrated Tax"
        G2Summ_IGST.Name = "G2Summ_IGST"
        G2Summ_IGST.Width = 120
        G2Summ_CGST.HeaderText = "Central Tax"
        G2Summ_CGST.Name = "G2Summ_CGST"
        G2Summ_CGST.Width = 120
        G2Summ_SGST.HeaderText = "State/UT"
        G2Summ_SGST.Name = "G2Summ_SGST"
        G2Summ_SGST.Width = 120
        G2Summ_CESS.HeaderText = "CESS"
        G2Summ_CESS.Name = "G2Summ_CESS"
        G2Summ_CESS.Width = 120
        TabPage30.Controls.Add(Me.G2_HSNSUM_DG)
        TabPage30.Location = New System.Drawing.Point(4, 22)
        TabPage30.Name = "TabPage30"
        TabPage30.Padding = New System.Windows.Forms.Padding(3)
        TabPage30.Size = New System.Drawing.Size(701, 202)
        TabPage30.TabIndex = 2
        TabPage30.Text = "HSNSUM"
        TabPage30.UseVisualStyleBackColor = True
        G2_HSNSUM_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        G2_HSNSUM_DG.Location = New System.Drawing.Point(15, 17)
        G2_HSNSUM_DG.Name = "G2_HSNSUM_DG"
        G2_HSNSUM_DG.Size = New System.Drawing.Size(801, 370)
        G2_HSNSUM_DG.TabIndex = 1
        GSTr1_GroupBox8.Controls.Add(Me.MSCess)
        GSTr1_GroupBox8.Controls.Add(Me.STax2)
        GSTr1_GroupBox8.Controls.Add(Me.Temp3_DateTimePicker)
        GSTr1_GroupBox8.Controls.Add(Me.MCess)
        GSTr1_GroupBox8.Controls.Add(Me.STax1)
        GSTr1_GroupBox8.Controls.Add(Me.STax3)
        GSTr1_GroupBox8.Controls.Add(Me.Copy_GSTR1_Button)
        GSTr1_GroupBox8.Controls.Add(Me.MTax2)
        GSTr1_GroupBox8.Controls.Add(Me.GSTR1_Main_DG)
        GSTr1_GroupBox8.Controls.Add(Me.MTax1)
        GSTr1_GroupBox8.Controls.Add(Me.MTax3)
        GSTr1_GroupBox8.Controls.Add(Me.Gst1_Main_DataGridView)
        GSTr1_GroupBox8.Location = New System.Drawing.Point(682, 65)
        GSTr1_GroupBox8.Name = "GSTr1_GroupBox8"
        GSTr1_GroupBox8.Size = New System.Drawing.Size(303, 535)
        GSTr1_GroupBox8.TabIndex = 326
        GSTr1_GroupBox8.TabStop = False
        MSCess.AutoSize = True
        MSCess.Location = New System.Drawing.Point(43, 579)
        MSCess.Name = "MSCess"
        MSCess.Size = New System.Drawing.Size(103, 13)
        MSCess.TabIndex = 354
        MSCess.Text = "State_Cess_Amount"
        STax2.AutoSize = True
        STax2.Location = New System.Drawing.Point(151, 487)
        STax2.Name = "STax2"
        STax2.Size = New System.Drawing.Size(152, 13)
        STax2.TabIndex = 349
        STax2.Text = "value_details_total_sgst_value"
        Temp3_DateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Temp3_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Temp3_DateTimePicker.Location = New System.Drawing.Point(65, 32)
        Temp3_DateTimePicker.Name = "Temp3_DateTimePicker"
        Temp3_DateTimePicker.Size = New System.Drawing.Size(103, 22)
        Temp3_DateTimePicker.TabIndex = 330
        MCess.AutoSize = True
        MCess.Location = New System.Drawing.Point(43, 552)
        MCess.Name = "MCess"
        MCess.Size = New System.Drawing.Size(72, 13)
        MCess.TabIndex = 353
        MCess.Text = "Cess_Amount"
        STax1.AutoSize = True
        STax1.Location = New System.Drawing.Point(151, 459)
        STax1.Name = "STax1"
        STax1.Size = New System.Drawing.Size(153, 13)
        STax1.TabIndex = 347
        STax1.Text = "value_details_total_cgst_value"
        STax3.AutoSize = True
        STax3.Location = New System.Drawing.Point(151, 515)
        STax3.Name = "STax3"
        STax3.Size = New System.Drawing.Size(149, 13)
        STax3.TabIndex = 348
        STax3.Text = "value_details_total_igst_value"
        Copy_GSTR1_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Copy_GSTR1_Button.Location = New System.Drawing.Point(12, 13)
        Copy_GSTR1_Button.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Copy_GSTR1_Button.Name = "Copy_GSTR1_Button"
        Copy_GSTR1_Button.Size = New System.Drawing.Size(43, 23)
        Copy_GSTR1_Button.TabIndex = 270
        Copy_GSTR1_Button.Tag = "New"
        Copy_GSTR1_Button.Text = "Copy"
        Copy_GSTR1_Button.UseVisualStyleBackColor = True
        MTax2.AutoSize = True
        MTax2.Location = New System.Drawing.Point(38, 487)
        MTax2.Name = "MTax2"
        MTax2.Size = New System.Drawing.Size(70, 13)
        MTax2.TabIndex = 352
        MTax2.Text = "Sgst_Amount"
        GSTR1_Main_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        GSTR1_Main_DG.Location = New System.Drawing.Point(ROW_HGT, 271)
        GSTR1_Main_DG.Name = "GSTR1_Main_DG"
        GSTR1_Main_DG.Size = New System.Drawing.Size(265, 179)
        GSTR1_Main_DG.TabIndex = 327
        GSTR1_Main_DG.Visible = False
        MTax1.AutoSize = True
        MTax1.Location = New System.Drawing.Point(38, 459)
        MTax1.Name = "MTax1"
        MTax1.Size = New System.Drawing.Size(70, 13)
        MTax1.TabIndex = 350
        MTax1.Text = "Cgst_Amount"
        MTax3.AutoSize = True
        MTax3.Location = New System.Drawing.Point(38, 515)
        MTax3.Name = "MTax3"
        MTax3.Size = New System.Drawing.Size(66, 13)
        MTax3.TabIndex = 351
        MTax3.Text = "Igst_Amount"
        Gst1_Main_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Gst1_Main_DataGridView.Location = New System.Drawing.Point(ROW_HGT, 68)
        Gst1_Main_DataGridView.Name = "Gst1_Main_DataGridView"
        Gst1_Main_DataGridView.Size = New System.Drawing.Size(497, 187)
        Gst1_Main_DataGridView.TabIndex = 326
        TabPage4.Location = New System.Drawing.Point(4, 22)
        TabPage4.Name = "TabPage4"
        TabPage4.Padding = New System.Windows.Forms.Padding(3)
        TabPage4.Size = New System.Drawing.Size(1101, 758)
        TabPage4.TabIndex = 3
        TabPage4.Text = "GSTR-2"
        TabPage4.UseVisualStyleBackColor = True
        TabPage5.Location = New System.Drawing.Point(4, 22)
        TabPage5.Name = "TabPage5"
        TabPage5.Padding = New System.Windows.Forms.Padding(3)
        TabPage5.Size = New System.Drawing.Size(1101, 758)
        TabPage5.TabIndex = 4
        TabPage5.Text = "TabPage5"
        TabPage5.UseVisualStyleBackColor = True
        TabPage6.Location = New System.Drawing.Point(4, 22)
        TabPage6.Name = "TabPage6"
        TabPage6.Padding = New System.Windows.Forms.Padding(3)
        TabPage6.Size = New System.Drawing.Size(1101, 758)
        TabPage6.TabIndex = 5
        TabPage6.Text = "TabPage6"
        TabPage6.UseVisualStyleBackColor = True
        TabPage7.Location = New System.Drawing.Point(4, 22)
        TabPage7.Name = "TabPage7"
        TabPage7.Padding = New System.Windows.Forms.Padding(3)
        TabPage7.Size = New System.Drawing.Size(1101, 758)
        TabPage7.TabIndex = 6
        TabPage7.Text = "TabPage7"
        TabPage7.UseVisualStyleBackColor = True
        TabPage8.Location = New System.Drawing.Point(4, 22)
        TabPage8.Name = "TabPage8"
        TabPage8.Padding = New System.Windows.Forms.Padding(3)
        TabPage8.Size = New System.Drawing.Size(1101, 758)
        TabPage8.TabIndex = 7
        TabPage8.Text = "TabPage8"
        TabPage8.UseVisualStyleBackColor = True
        TabPage9.Controls.Add(Me.Stock_History_DG)
        TabPage9.Controls.Add(Me.Stk_PriceDt_DG)
        TabPage9.Controls.Add(Me.Stk_Dt_ListBox)
        TabPage9.Controls.Add(Me.PVC_RM_ListBox)
        TabPage9.Controls.Add(Me.PVC_ListBox)
        TabPage9.Controls.Add(Me.Consumption_DG)
        TabPage9.Controls.Add(Me.PR_DG_View)
        TabPage9.Controls.Add(Me.PR_DG_Main)
        TabPage9.Controls.Add(Me.PR_DG_View2)
        TabPage9.Location = New System.Drawing.Point(4, 22)
        TabPage9.Name = "TabPage9"
        TabPage9.Padding = New System.Windows.Forms.Padding(3)
        TabPage9.Size = New System.Drawing.Size(1101, 758)
        TabPage9.TabIndex = 8
        TabPage9.Text = "Product Report"
        TabPage9.UseVisualStyleBackColor = True
        Stock_History_DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Stock_History_DG.BackgroundColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle265.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle265.BackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle265.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle265.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle265.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle265.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle265.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Stock_History_DG.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle265
        Stock_History_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Stock_History_DG.EnableHeadersVisualStyles = False
        Stock_History_DG.Location = New System.Drawing.Point(510, 16)
        Stock_History_DG.Name = "Stock_History_DG"
        DataGridViewCellStyle266.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle266.BackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle266.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle266.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle266.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle266.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle266.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Stock_History_DG.RowHeadersDefaultCellStyle = DataGridViewCellStyle266
        Stock_History_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Stock_History_DG.Size = New System.Drawing.Size(574, 313)
        Stock_History_DG.TabIndex = 491
        Stock_History_DG.Visible = False
        Stk_PriceDt_DG.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle267.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle267.BackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle267.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle267.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle267.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle267.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle267.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Stk_PriceDt_DG.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle267
        Stk_PriceDt_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle268.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle268.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle268.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle268.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle268.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle268.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle268.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Stk_PriceDt_DG.DefaultCellStyle = DataGridViewCellStyle268
        Stk_PriceDt_DG.EnableHeadersVisualStyles = False
        Stk_PriceDt_DG.Location = New System.Drawing.Point(83, 222)
        Stk_PriceDt_DG.Name = "Stk_PriceDt_DG"
        Stk_PriceDt_DG.ReadOnly = True
        DataGridViewCellStyle269.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle269.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle269.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle269.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle269.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle269.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle269.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Stk_PriceDt_DG.RowHeadersDefaultCellStyle = DataGridViewCellStyle269
        Stk_PriceDt_DG.RowHeadersVisible = False
        Stk_PriceDt_DG.RowTemplate.Height = 24
        Stk_PriceDt_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Stk_PriceDt_DG.Size = New System.Drawing.Size(166, 214)
        Stk_PriceDt_DG.TabIndex = 489
        Stk_PriceDt_DG.TabStop = False
        Stk_PriceDt_DG.Visible = False
        Stk_Dt_ListBox.FormattingEnabled = True
        Stk_Dt_ListBox.Location = New System.Drawing.Point(276, 234)
        Stk_Dt_ListBox.Name = "Stk_Dt_ListBox"
        Stk_Dt_ListBox.Size = New System.Drawing.Size(139, 186)
        Stk_Dt_ListBox.TabIndex = 488
        Stk_Dt_ListBox.Visible = False
        PVC_RM_ListBox.BackColor = System.Drawing.Color.GreenYellow
        PVC_RM_ListBox.FormattingEnabled = True
        PVC_RM_ListBox.Location = New System.Drawing.Point(245, 76)
        PVC_RM_ListBox.Name = "PVC_RM_ListBox"
        PVC_RM_ListBox.Size = New System.Drawing.Size(81, 95)
        PVC_RM_ListBox.TabIndex = 487
        PVC_RM_ListBox.Visible = False
        PVC_ListBox.BackColor = System.Drawing.Color.GreenYellow
        PVC_ListBox.FormattingEnabled = True
        PVC_ListBox.Location = New System.Drawing.Point(122, 73)
        PVC_ListBox.Name = "PVC_ListBox"
        PVC_ListBox.Size = New System.Drawing.Size(81, 95)
        PVC_ListBox.TabIndex = 486
        PVC_ListBox.Visible = False
        Consumption_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Consumption_DG.Location = New System.Drawing.Point(601, 213)
        Consumption_DG.Name = "Consumption_DG"
        Consumption_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Consumption_DG.Size = New System.Drawing.Size(326, 251)
        Consumption_DG.TabIndex = 485
        Consumption_DG.Visible = False
        PR_DG_View.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle270.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle270.BackColor = System.Drawing.Color.Cornsilk
        DataGridViewCellStyle270.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle270.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle270.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle270.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle270.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        PR_DG_View.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle270
        PR_DG_View.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        PR_DG_View.EnableHeadersVisualStyles = False
        PR_DG_View.Location = New System.Drawing.Point(78, 453)
        PR_DG_View.Name = "PR_DG_View"
        DataGridViewCellStyle271.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle271.BackColor = System.Drawing.Color.Cornsilk
        DataGridViewCellStyle271.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle271.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle271.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle271.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle271.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        PR_DG_View.RowHeadersDefaultCellStyle = DataGridViewCellStyle271
        DataGridViewCellStyle272.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle272.ForeColor = System.Drawing.Color.Black
        PR_DG_View.RowsDefaultCellStyle = DataGridViewCellStyle272
        PR_DG_View.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        PR_DG_View.Size = New System.Drawing.Size(630, 233)
        PR_DG_View.TabIndex = 484
        PR_DG_Main.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        PR_DG_Main.Location = New System.Drawing.Point(183, 196)
        PR_DG_Main.Name = "PR_DG_Main"
        PR_DG_Main.Size = New System.Drawing.Size(530, 251)
        PR_DG_Main.TabIndex = 483
        PR_DG_View2.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle273.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle273.BackColor = System.Drawing.Color.Cornsilk
        DataGridViewCellStyle273.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle273.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle273.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle273.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle273.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        PR_DG_View2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle273
        PR_DG_View2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        PR_DG_View2.EnableHeadersVisualStyles = False
        PR_DG_View2.Location = New System.Drawing.Point(30, 263)
        PR_DG_View2.Name = "PR_DG_View2"
        DataGridViewCellStyle274.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle274.BackColor = System.Drawing.Color.Cornsilk
        DataGridViewCellStyle274.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle274.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle274.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle274.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle274.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        PR_DG_View2.RowHeadersDefaultCellStyle = DataGridViewCellStyle274
        DataGridViewCellStyle275.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle275.ForeColor = System.Drawing.Color.Black
        PR_DG_View2.RowsDefaultCellStyle = DataGridViewCellStyle275
        PR_DG_View2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        PR_DG_View2.Size = New System.Drawing.Size(630, 233)
        PR_DG_View2.TabIndex = 490
        TabPage10.Location = New System.Drawing.Point(4, 22)
        TabPage10.Name = "TabPage10"
        TabPage10.Padding = New System.Windows.Forms.Padding(3)
        TabPage10.Size = New System.Drawing.Size(1101, 758)
        TabPage10.TabIndex = 9
        TabPage10.Text = "TabPage10"
        TabPage10.UseVisualStyleBackColor = True
        TabPage11.Location = New System.Drawing.Point(4, 22)
        TabPage11.Name = "TabPage11"
        TabPage11.Padding = New System.Windows.Forms.Padding(3)
        TabPage11.Size = New System.Drawing.Size(1101, 758)
        TabPage11.TabIndex = 10
        TabPage11.Text = "TabPage11"
        TabPage11.UseVisualStyleBackColor = True
        TabPage12.Location = New System.Drawing.Point(4, 22)
        TabPage12.Name = "TabPage12"
        TabPage12.Padding = New System.Windows.Forms.Padding(3)
        TabPage12.Size = New System.Drawing.Size(1101, 758)
        TabPage12.TabIndex = 11
        TabPage12.Text = "TabPage12"
        TabPage12.UseVisualStyleBackColor = True
        TabPage13.Location = New System.Drawing.Point(4, 22)
        TabPage13.Name = "TabPage13"
        TabPage13.Padding = New System.Windows.Forms.Padding(3)
        TabPage13.Size = New System.Drawing.Size(1101, 758)
        TabPage13.TabIndex = 12
        TabPage13.Text = "TabPage13"
        TabPage13.UseVisualStyleBackColor = True
        TabPage14.Location = New System.Drawing.Point(4, 22)
        TabPage14.Name = "TabPage14"
        TabPage14.Padding = New System.Windows.Forms.Padding(3)
        TabPage14.Size = New System.Drawing.Size(1101, 758)
        TabPage14.TabIndex = 13
        TabPage14.Text = "TabPage14"
        TabPage14.UseVisualStyleBackColor = True
        TabPage15.Location = New System.Drawing.Point(4, 22)
        TabPage15.Name = "TabPage15"
        TabPage15.Padding = New System.Windows.Forms.Padding(3)
        TabPage15.Size = New System.Drawing.Size(1101, 758)
        TabPage15.TabIndex = 14
        TabPage15.Text = "TabPage15"
        TabPage15.UseVisualStyleBackColor = True
        LoginPanel1.BackColor = System.Drawing.Color.Transparent
        LoginPanel1.Controls.Add(Me.Save_Name_LB)
        LoginPanel1.Controls.Add(Me.FormListNo_LB)
        LoginPanel1.Controls.Add(Me.Current_Master)
        LoginPanel1.Controls.Add(Me.CategoryLB)
        LoginPanel1.Controls.Add(Me.SystemNo)
        LoginPanel1.Controls.Add(Me.Label22)
        LoginPanel1.Controls.Add(Me.Label11)
        LoginPanel1.Controls.Add(Me.Label17)
        LoginPanel1.Controls.Add(Me.LoginPersonName)
        LoginPanel1.Controls.Add(Me.Label41)
        LoginPanel1.Controls.Add(Me.LoginTime)
        LoginPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LoginPanel1.Location = New System.Drawing.Point(1132, 151)
        LoginPanel1.Name = "LoginPanel1"
        LoginPanel1.Size = New System.Drawing.Size(167, 50)
        LoginPanel1.TabIndex = 346
        LoginPanel1.Visible = False
        Save_Name_LB.AutoSize = True
        Save_Name_LB.ForeColor = System.Drawing.Color.OrangeRed
        Save_Name_LB.Location = New System.Drawing.Point(144, 82)
        Save_Name_LB.Name = "Save_Name_LB"
        Save_Name_LB.Size = New System.Drawing.Size(73, 12)
        Save_Name_LB.TabIndex = 2
        Save_Name_LB.Text = "Save_Name_LB"
        FormListNo_LB.AutoSize = True
        FormListNo_LB.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormListNo_LB.ForeColor = System.Drawing.Color.DimGray
        FormListNo_LB.Location = New System.Drawing.Point(325, 110)
        FormListNo_LB.Name = "FormListNo_LB"
        FormListNo_LB.Size = New System.Drawing.Size(74, 14)
        FormListNo_LB.TabIndex = 240
        FormListNo_LB.Text = "FormListIndex"
        Current_Master.AutoSize = True
        Current_Master.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Current_Master.ForeColor = System.Drawing.Color.DimGray
        Current_Master.Location = New System.Drawing.Point(148, 66)
        Current_Master.Name = "Current_Master"
        Current_Master.Size = New System.Drawing.Size(77, 14)
        Current_Master.TabIndex = 237
        Current_Master.Text = "Current_Master"
        CategoryLB.AutoSize = True
        CategoryLB.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CategoryLB.ForeColor = System.Drawing.Color.DimGray
        CategoryLB.Location = New System.Drawing.Point(206, 96)
        CategoryLB.Name = "CategoryLB"
        CategoryLB.Size = New System.Drawing.Size(59, 14)
        CategoryLB.TabIndex = 7
        CategoryLB.Text = "CategoryLB"
        SystemNo.AutoSize = True
        SystemNo.BackColor = System.Drawing.Color.Transparent
        SystemNo.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SystemNo.ForeColor = System.Drawing.Color.DimGray
        SystemNo.Location = New System.Drawing.Point(75, 93)
        SystemNo.Name = "SystemNo"
        SystemNo.Size = New System.Drawing.Size(12, 14)
        SystemNo.TabIndex = 233
        SystemNo.Text = "1"
        Label22.AutoSize = True
        Label22.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label22.ForeColor = System.Drawing.Color.DimGray
        Label22.Location = New System.Drawing.Point(143, 96)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(55, 14)
        Label22.TabIndex = 6
        Label22.Text = "Cagtegory.:"
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.DimGray
        Label11.Location = New System.Drawing.Point(4, 65)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(68, 14)
        Label11.TabIndex = 0
        Label11.Text = "Login Name :"
        Label17.AutoSize = True
        Label17.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.ForeColor = System.Drawing.Color.DimGray
        Label17.Location = New System.Drawing.Point(3, 80)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(69, 14)
        Label17.TabIndex = 1
        Label17.Text = "Login Time  :"
        LoginPersonName.AutoSize = True
        LoginPersonName.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LoginPersonName.ForeColor = System.Drawing.Color.DimGray
        LoginPersonName.Location = New System.Drawing.Point(74, 66)
        LoginPersonName.Name = "LoginPersonName"
        LoginPersonName.Size = New System.Drawing.Size(68, 14)
        LoginPersonName.TabIndex = 2
        LoginPersonName.Text = "Login Name :"
        Label41.AutoSize = True
        Label41.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label41.ForeColor = System.Drawing.Color.DimGray
        Label41.Location = New System.Drawing.Point(3, 93)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(68, 14)
        Label41.TabIndex = 4
        Label41.Text = "System No.   :"
        LoginTime.AutoSize = True
        LoginTime.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LoginTime.ForeColor = System.Drawing.Color.DimGray
        LoginTime.Location = New System.Drawing.Point(74, 81)
        LoginTime.Name = "LoginTime"
        LoginTime.Size = New System.Drawing.Size(36, 14)
        LoginTime.TabIndex = 3
        LoginTime.Text = "Time :"
        CustListGroupBox2.BackColor = System.Drawing.Color.White
        CustListGroupBox2.Controls.Add(Me.Cust_DataGridView)
        CustListGroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CustListGroupBox2.Location = New System.Drawing.Point(12, 170)
        CustListGroupBox2.Name = "CustListGroupBox2"
        CustListGroupBox2.Size = New System.Drawing.Size(125, 70)
        CustListGroupBox2.TabIndex = 347
        CustListGroupBox2.TabStop = False
        CustListGroupBox2.Text = "Customer List || Click here to Close  <<<>>> Customer List"
        CustListGroupBox2.Visible = False
        Cust_DataGridView.AllowUserToDeleteRows = False
        Cust_DataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Cust_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle276.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle276.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle276.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle276.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle276.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle276.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle276.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Cust_DataGridView.DefaultCellStyle = DataGridViewCellStyle276
        Cust_DataGridView.Location = New System.Drawing.Point(8, ROW_HGT)
        Cust_DataGridView.Name = "Cust_DataGridView"
        Cust_DataGridView.ReadOnly = True
        Cust_DataGridView.RowHeadersVisible = False
        Cust_DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Cust_DataGridView.Size = New System.Drawing.Size(217, 34)
        Cust_DataGridView.TabIndex = 220
        CV_ListforAll_Tab.BackColor = System.Drawing.Color.GreenYellow
        CV_ListforAll_Tab.FormattingEnabled = True
        CV_ListforAll_Tab.Location = New System.Drawing.Point(12, 230)
        CV_ListforAll_Tab.Name = "CV_ListforAll_Tab"
        CV_ListforAll_Tab.Size = New System.Drawing.Size(81, 43)
        CV_ListforAll_Tab.TabIndex = 480
        CV_ListforAll_Tab.Visible = False
        RP_TabControl4.Controls.Add(Me.TabPage31)
        RP_TabControl4.Controls.Add(Me.TabPage32)
        RP_TabControl4.Location = New System.Drawing.Point(51, 240)
        RP_TabControl4.Name = "RP_TabControl4"
        RP_TabControl4.SelectedIndex = 0
        RP_TabControl4.Size = New System.Drawing.Size(1319, 666)
        RP_TabControl4.TabIndex = 481
        RP_TabControl4.Visible = False
        TabPage31.Controls.Add(Me.RP_MainGroupBox3)
        TabPage31.Location = New System.Drawing.Point(4, 22)
        TabPage31.Name = "TabPage31"
        TabPage31.Padding = New System.Windows.Forms.Padding(3)
        TabPage31.Size = New System.Drawing.Size(1311, 640)
        TabPage31.TabIndex = 0
        TabPage31.Text = "General"
        TabPage31.UseVisualStyleBackColor = True
        RP_MainGroupBox3.BackColor = System.Drawing.Color.Tan
        RP_MainGroupBox3.Controls.Add(Me.RP_StarValue_TextBox)
        RP_MainGroupBox3.Controls.Add(Me.Formula_ListBox)
        RP_MainGroupBox3.Controls.Add(Me.Hide_Hero_Priority)
        RP_MainGroupBox3.Controls.Add(Me.RP_ShowProductList_CB)
        RP_MainGroupBox3.Controls.Add(Me.Label57)
        RP_MainGroupBox3.Controls.Add(Me.RP_DateSelection_ComboBox)
        RP_MainGroupBox3.Controls.Add(Me.RP_PreFormula_DataGridView2)
        RP_MainGroupBox3.Controls.Add(Me.RP_Pre_DBNameDataGridView)
        RP_MainGroupBox3.Controls.Add(Me.RP_DummyPanel7)
        RP_MainGroupBox3.Controls.Add(Me.RP_CloseButton_Setting)
        RP_MainGroupBox3.Controls.Add(Me.RP_SaveButton_Setting)
        RP_MainGroupBox3.Controls.Add(Me.MMData_ListBox)
        RP_MainGroupBox3.Location = New System.Drawing.Point(6, 6)
        RP_MainGroupBox3.Name = "RP_MainGroupBox3"
        RP_MainGroupBox3.Size = New System.Drawing.Size(1252, 505)
        RP_MainGroupBox3.TabIndex = 317
        RP_MainGroupBox3.TabStop = False
        RP_MainGroupBox3.Text = "Report Setting"
        RP_MainGroupBox3.Visible = False
        RP_StarValue_TextBox.Location = New System.Drawing.Point(760, 96)
        RP_StarValue_TextBox.Name = "RP_StarValue_TextBox"
        RP_StarValue_TextBox.Size = New System.Drawing.Size(419, ROW_HGT)
        RP_StarValue_TextBox.TabIndex = 5
        RP_StarValue_TextBox.Visible = False
        Formula_ListBox.FormattingEnabled = True
        Formula_ListBox.Location = New System.Drawing.Point(837, 168)
        Formula_ListBox.Name = "Formula_ListBox"
        Formula_ListBox.Size = New System.Drawing.Size(46, 95)
        Formula_ListBox.TabIndex = 347
        Formula_ListBox.Visible = False
        Hide_Hero_Priority.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Hide_Hero_Priority.Location = New System.Drawing.Point(609, 14)
        Hide_Hero_Priority.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Hide_Hero_Priority.Name = "Hide_Hero_Priority"
        Hide_Hero_Priority.Size = New System.Drawing.Size(135, 23)
        Hide_Hero_Priority.TabIndex = 346
        Hide_Hero_Priority.Tag = "New"
        Hide_Hero_Priority.Text = "Hide Zero Priority"
        Hide_Hero_Priority.UseVisualStyleBackColor = True
        RP_ShowProductList_CB.AutoSize = True
        RP_ShowProductList_CB.Location = New System.Drawing.Point(363, 18)
        RP_ShowProductList_CB.Name = "RP_ShowProductList_CB"
        RP_ShowProductList_CB.Size = New System.Drawing.Size(106, 17)
        RP_ShowProductList_CB.TabIndex = 315
        RP_ShowProductList_CB.Text = "ShowProductList"
        RP_ShowProductList_CB.UseVisualStyleBackColor = True
        Label57.AutoSize = True
        Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label57.Location = New System.Drawing.Point(144, 17)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(95, 16)
        Label57.TabIndex = 314
        Label57.Text = "Date Selection"
        RP_DateSelection_ComboBox.FormattingEnabled = True
        RP_DateSelection_ComboBox.Items.AddRange(New Object() {"Dated", "Otdate_1", "Otdate_2", "Otdate_3", "Otdate_4", "Otdate_5", "VInv_Date"})
        RP_DateSelection_ComboBox.Location = New System.Drawing.Point(244, 14)
        RP_DateSelection_ComboBox.Name = "RP_DateSelection_ComboBox"
        RP_DateSelection_ComboBox.Size = New System.Drawing.Size(110, 21)
        RP_DateSelection_ComboBox.TabIndex = 313
        RP_DateSelection_ComboBox.Text = "Dated"
        RP_PreFormula_DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        RP_PreFormula_DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {RP_2_Formula, RP_2_VisibleName, RP_2_Priority, RP_2_Total, RP_2_Width, RP_2_Align, RP_2_Format})
        RP_PreFormula_DataGridView2.Location = New System.Drawing.Point(1, 43)
        RP_PreFormula_DataGridView2.Name = "RP_PreFormula_DataGridView2"
        RP_PreFormula_DataGridView2.RowTemplate.Height = 24
        RP_PreFormula_DataGridView2.Size = New System.Drawing.Size(743, 83)
        RP_PreFormula_DataGridView2.TabIndex = 2
        RP_2_Formula.HeaderText = "Formula"
        RP_2_Formula.Name = "RP_2_Formula"
        RP_2_Formula.Width = 200
        RP_2_VisibleName.HeaderText = "VisibleName"
        RP_2_VisibleName.Name = "RP_2_VisibleName"
        RP_2_Priority.HeaderText = "Priority"
        RP_2_Priority.Name = "RP_2_Priority"
        RP_2_Priority.Width = 80
        RP_2_Total.HeaderText = "Total-Yes"
        RP_2_Total.Name = "RP_2_Total"
        RP_2_Total.ReadOnly = True
        RP_2_Total.Width = 80
        RP_2_Width.HeaderText = "Width"
        RP_2_Width.Name = "RP_2_Width"
        RP_2_Width.Width = 60
        RP_2_Align.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RP_2_Align.HeaderText = "Align"
        RP_2_Align.Items.AddRange(New Object() {"", "Far", "Near", "Center"})
        RP_2_Align.Name = "RP_2_Align"
        RP_2_Align.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        RP_2_Align.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        RP_2_Align.Width = 70
        RP_2_Format.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RP_2_Format.HeaderText = "Format"
        RP_2_Format.Items.AddRange(New Object() {"", "dd-MM-yyyy", "Short Date", "IN_#,##0.00", "IN_#,##0", "Rd-#####.##", "Round_0"})
        RP_2_Format.Name = "RP_2_Format"
        RP_Pre_DBNameDataGridView.AllowUserToDeleteRows = False
        RP_Pre_DBNameDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        RP_Pre_DBNameDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {RP_1_DBName, RP_1_ViewName, RP_1_Priority, RP_1_Total, RP_1_Width, RP_1_Align, RP_1_Format})
        DataGridViewCellStyle277.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle277.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle277.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle277.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle277.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle277.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle277.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        RP_Pre_DBNameDataGridView.DefaultCellStyle = DataGridViewCellStyle277
        RP_Pre_DBNameDataGridView.Location = New System.Drawing.Point(0, 132)
        RP_Pre_DBNameDataGridView.Name = "RP_Pre_DBNameDataGridView"
        RP_Pre_DBNameDataGridView.RowTemplate.Height = 24
        RP_Pre_DBNameDataGridView.Size = New System.Drawing.Size(744, 272)
        RP_Pre_DBNameDataGridView.TabIndex = 1
        RP_1_DBName.HeaderText = "DB_Name"
        RP_1_DBName.Name = "RP_1_DBName"
        RP_1_DBName.ReadOnly = True
        RP_1_DBName.Width = 200
        RP_1_ViewName.HeaderText = "VisibleName"
        RP_1_ViewName.Name = "RP_1_ViewName"
        RP_1_Priority.HeaderText = "Priority"
        RP_1_Priority.Name = "RP_1_Priority"
        RP_1_Priority.Width = 80
        RP_1_Total.HeaderText = "Total-Yes"
        RP_1_Total.Name = "RP_1_Total"
        RP_1_Total.ReadOnly = True
        RP_1_Total.Width = 80
        RP_1_Width.HeaderText = "Width"
        RP_1_Width.Name = "RP_1_Width"
        RP_1_Width.Width = 60
        RP_1_Align.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RP_1_Align.HeaderText = "Align"
        RP_1_Align.Items.AddRange(New Object() {"", "Far", "Near", "Center"})
        RP_1_Align.Name = "RP_1_Align"
        RP_1_Align.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        RP_1_Align.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        RP_1_Align.Width = 70
        RP_1_Format.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RP_1_Format.HeaderText = "Format"
        RP_1_Format.Items.AddRange(New Object() {"", "dd-MM-yyyy", "Short Date", "IN_#,##0.00", "IN_#,##0", "Rd-#####.##", "Round_0"})
        RP_1_Format.Name = "RP_1_Format"
        RP_1_Format.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        RP_1_Format.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        RP_DummyPanel7.Controls.Add(Me.GroupBox8)
        RP_DummyPanel7.Controls.Add(Me.Label136)
        RP_DummyPanel7.Controls.Add(Me.RP_PostFix_TB)
        RP_DummyPanel7.Controls.Add(Me.Itm_MDGV0001_DataGridView)
        RP_DummyPanel7.Controls.Add(Me.RP_Prefix_TB)
        RP_DummyPanel7.Controls.Add(Me.RP_Pre_DBandFormulaDataGridView3)
        RP_DummyPanel7.Controls.Add(Me.MDGV0001_DataGridView)
        RP_DummyPanel7.Controls.Add(Me.ListBox1)
        RP_DummyPanel7.Controls.Add(Me.ListBox2)
        RP_DummyPanel7.Controls.Add(Me.RP_SettingSavedDataGridView)
    End Sub

End Class
