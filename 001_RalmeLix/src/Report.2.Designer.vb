Partial Class Report
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        From_Label.AutoSize = True
        From_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        From_Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        From_Label.Location = New System.Drawing.Point(9, 10)
        From_Label.Name = "From_Label"
        From_Label.Size = New System.Drawing.Size(42, 16)
        From_Label.TabIndex = 319
        From_Label.Text = "From"
        RP_Filter_GroupBox9.BackColor = System.Drawing.SystemColors.Control
        RP_Filter_GroupBox9.Controls.Add(ThirdFilder_CBx)
        RP_Filter_GroupBox9.Controls.Add(Third_Filter)
        RP_Filter_GroupBox9.Controls.Add(Third_CBx)
        RP_Filter_GroupBox9.Controls.Add(RP_ItemCode_TextBox)
        RP_Filter_GroupBox9.Controls.Add(RP_ItemName_TextBox)
        RP_Filter_GroupBox9.Controls.Add(RP_CVCode_TextBox)
        RP_Filter_GroupBox9.Controls.Add(RP_CVName_TextBox)
        RP_Filter_GroupBox9.Controls.Add(RP_ItemName_CheckBox)
        RP_Filter_GroupBox9.Controls.Add(RP_CVName_CheckBox)
        RP_Filter_GroupBox9.Location = New System.Drawing.Point(911, -3)
        RP_Filter_GroupBox9.Name = "RP_Filter_GroupBox9"
        RP_Filter_GroupBox9.Size = New System.Drawing.Size(339, 97)
        RP_Filter_GroupBox9.TabIndex = 344
        RP_Filter_GroupBox9.TabStop = False
        RP_Filter_GroupBox9.Text = "Filter"
        ThirdFilder_CBx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ThirdFilder_CBx.FormattingEnabled = True
        ThirdFilder_CBx.Location = New System.Drawing.Point(90, 65)
        ThirdFilder_CBx.Name = "ThirdFilder_CBx"
        ThirdFilder_CBx.Size = New System.Drawing.Size(244, 21)
        ThirdFilder_CBx.TabIndex = 344
        Third_Filter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Third_Filter.Location = New System.Drawing.Point(278, 63)
        Third_Filter.Name = "Third_Filter"
        Third_Filter.ReadOnly = True
        Third_Filter.Size = New System.Drawing.Size(58, ROW_HGT)
        Third_Filter.TabIndex = 343
        Third_Filter.TabStop = False
        Third_CBx.AutoSize = True
        Third_CBx.Location = New System.Drawing.Point(6, 67)
        Third_CBx.Name = "Third_CBx"
        Third_CBx.Size = New System.Drawing.Size(77, 17)
        Third_CBx.TabIndex = 341
        Third_CBx.Text = "Third OPtn"
        Third_CBx.UseVisualStyleBackColor = True
        RP_ItemCode_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RP_ItemCode_TextBox.Location = New System.Drawing.Point(276, 36)
        RP_ItemCode_TextBox.Name = "RP_ItemCode_TextBox"
        RP_ItemCode_TextBox.ReadOnly = True
        RP_ItemCode_TextBox.Size = New System.Drawing.Size(58, ROW_HGT)
        RP_ItemCode_TextBox.TabIndex = 340
        RP_ItemCode_TextBox.TabStop = False
        RP_ItemName_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RP_ItemName_TextBox.Location = New System.Drawing.Point(88, 36)
        RP_ItemName_TextBox.Name = "RP_ItemName_TextBox"
        RP_ItemName_TextBox.Size = New System.Drawing.Size(182, ROW_HGT)
        RP_ItemName_TextBox.TabIndex = 3
        RP_CVCode_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RP_CVCode_TextBox.Location = New System.Drawing.Point(276, 14)
        RP_CVCode_TextBox.Name = "RP_CVCode_TextBox"
        RP_CVCode_TextBox.ReadOnly = True
        RP_CVCode_TextBox.Size = New System.Drawing.Size(58, ROW_HGT)
        RP_CVCode_TextBox.TabIndex = 339
        RP_CVCode_TextBox.TabStop = False
        RP_CVName_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RP_CVName_TextBox.Location = New System.Drawing.Point(88, 14)
        RP_CVName_TextBox.Name = "RP_CVName_TextBox"
        RP_CVName_TextBox.Size = New System.Drawing.Size(182, ROW_HGT)
        RP_CVName_TextBox.TabIndex = 1
        RP_ItemName_CheckBox.AutoSize = True
        RP_ItemName_CheckBox.Location = New System.Drawing.Point(6, 37)
        RP_ItemName_CheckBox.Name = "RP_ItemName_CheckBox"
        RP_ItemName_CheckBox.Size = New System.Drawing.Size(63, 17)
        RP_ItemName_CheckBox.TabIndex = 2
        RP_ItemName_CheckBox.Text = "Product"
        RP_ItemName_CheckBox.UseVisualStyleBackColor = True
        RP_CVName_CheckBox.AutoSize = True
        RP_CVName_CheckBox.Location = New System.Drawing.Point(6, 16)
        RP_CVName_CheckBox.Name = "RP_CVName_CheckBox"
        RP_CVName_CheckBox.Size = New System.Drawing.Size(70, 17)
        RP_CVName_CheckBox.TabIndex = 0
        RP_CVName_CheckBox.Text = "Customer"
        RP_CVName_CheckBox.UseVisualStyleBackColor = True
        TabControl1.Controls.Add(TabPage1)
        TabControl1.Controls.Add(TabPage2)
        TabControl1.Controls.Add(TabPage3)
        TabControl1.Controls.Add(TabPage4)
        TabControl1.Controls.Add(TabPage5)
        TabControl1.Controls.Add(TabPage6)
        TabControl1.Controls.Add(TabPage7)
        TabControl1.Controls.Add(TabPage8)
        TabControl1.Controls.Add(TabPage9)
        TabControl1.Controls.Add(TabPage10)
        TabControl1.Controls.Add(TabPage11)
        TabControl1.Controls.Add(TabPage12)
        TabControl1.Controls.Add(TabPage13)
        TabControl1.Controls.Add(TabPage14)
        TabControl1.Controls.Add(TabPage15)
        TabControl1.Location = New System.Drawing.Point(357, 62)
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 0
        TabControl1.Size = New System.Drawing.Size(1109, 784)
        TabControl1.TabIndex = 345
        TabPage1.Controls.Add(ChartPanel)
        TabPage1.Controls.Add(RP_ReportMain_Panel7)
        TabPage1.Location = New System.Drawing.Point(4, 22)
        TabPage1.Name = "TabPage1"
        TabPage1.Padding = New System.Windows.Forms.Padding(3)
        TabPage1.Size = New System.Drawing.Size(1101, 758)
        TabPage1.TabIndex = 0
        TabPage1.Text = "TabPage1"
        TabPage1.UseVisualStyleBackColor = True
        ChartPanel.Controls.Add(ChartTotalLabel)
        ChartPanel.Controls.Add(ChartCloseButton)
        ChartPanel.Controls.Add(MonthListBox)
        ChartPanel.Controls.Add(MonthSalesValueListBox)
        ChartPanel.Controls.Add(Chart1)
        ChartPanel.Location = New System.Drawing.Point(465, 406)
        ChartPanel.Name = "ChartPanel"
        ChartPanel.Size = New System.Drawing.Size(237, 204)
        ChartPanel.TabIndex = 331
        ChartPanel.Visible = False
        ChartTotalLabel.AutoSize = True
        ChartTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ChartTotalLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ChartTotalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartTotalLabel.Location = New System.Drawing.Point(5, 41)
        ChartTotalLabel.Name = "ChartTotalLabel"
        ChartTotalLabel.Size = New System.Drawing.Size(17, 18)
        ChartTotalLabel.TabIndex = 8
        ChartTotalLabel.Text = "0"
        ChartCloseButton.Location = New System.Drawing.Point(2, 0)
        ChartCloseButton.Margin = New System.Windows.Forms.Padding(2)
        ChartCloseButton.Name = "ChartCloseButton"
        ChartCloseButton.Size = New System.Drawing.Size(22, 22)
        ChartCloseButton.TabIndex = 7
        ChartCloseButton.Text = "X"
        ChartCloseButton.UseVisualStyleBackColor = True
        MonthListBox.FormattingEnabled = True
        MonthListBox.Location = New System.Drawing.Point(211, 12)
        MonthListBox.Name = "MonthListBox"
        MonthListBox.Size = New System.Drawing.Size(52, 17)
        MonthListBox.TabIndex = 5
        MonthListBox.Visible = False
        MonthSalesValueListBox.FormattingEnabled = True
        MonthSalesValueListBox.Location = New System.Drawing.Point(211, 85)
        MonthSalesValueListBox.Name = "MonthSalesValueListBox"
        MonthSalesValueListBox.Size = New System.Drawing.Size(122, 17)
        MonthSalesValueListBox.TabIndex = 6
        MonthSalesValueListBox.Visible = False
        ChartArea2.Area3DStyle.Enable3D = True
        ChartArea2.Area3DStyle.WallWidth = 0
        ChartArea2.AxisX.LabelAutoFitMinFontSize = 8
        ChartArea2.Name = "ChartArea1"
        ChartArea2.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Chart1.ChartAreas.Add(ChartArea2)
        Legend2.AutoFitMinFontSize = 6
        Legend2.Name = "Legend1"
        Chart1.Legends.Add(Legend2)
        Chart1.Location = New System.Drawing.Point(13, 12)
        Chart1.Name = "Chart1"
        Series2.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series2.ChartArea = "ChartArea1"
        Series2.Color = System.Drawing.Color.Cyan
        Series2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series2.IsValueShownAsLabel = True
        Series2.LabelBorderColor = System.Drawing.Color.Transparent
        Series2.LabelBorderWidth = 2
        Series2.LabelForeColor = System.Drawing.Color.Blue
        Series2.Legend = "Legend1"
        Series2.MarkerBorderColor = System.Drawing.Color.Red
        Series2.Name = "MonthSeries"
        Series2.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Chart1.Series.Add(Series2)
        Chart1.Size = New System.Drawing.Size(146, 136)
        Chart1.TabIndex = 4
        Chart1.Text = "Chart1"
        Title2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title2.ForeColor = System.Drawing.Color.DeepPink
        Title2.Name = "Title1"
        Title2.ShadowColor = System.Drawing.Color.DarkGray
        Title2.Text = "Sale"
        Chart1.Titles.Add(Title2)
        RP_ReportMain_Panel7.Controls.Add(SP_RP_DataGridView)
        RP_ReportMain_Panel7.Controls.Add(RptPay_ListBox_others)
        RP_ReportMain_Panel7.Controls.Add(RptPay_ListBox_RecPay)
        RP_ReportMain_Panel7.Controls.Add(RptPay_ListBox_Op2)
        RP_ReportMain_Panel7.Controls.Add(RptPay_Unq_ListBox)
        RP_ReportMain_Panel7.Controls.Add(RptPay_ListBox)
        RP_ReportMain_Panel7.Controls.Add(RptPmt_DG_Filter_DG)
        RP_ReportMain_Panel7.Controls.Add(RptPmt_DG)
        RP_ReportMain_Panel7.Controls.Add(RptPmt_DG_Show)
        RP_ReportMain_Panel7.Controls.Add(RP_2_ReportMainDataGridView)
        RP_ReportMain_Panel7.Controls.Add(RP_ReportMainDataGridView)
        RP_ReportMain_Panel7.Controls.Add(RP_ProductList_DataGridView)
        RP_ReportMain_Panel7.Location = New System.Drawing.Point(2, 3)
        RP_ReportMain_Panel7.Name = "RP_ReportMain_Panel7"
        RP_ReportMain_Panel7.Size = New System.Drawing.Size(1034, 552)
        RP_ReportMain_Panel7.TabIndex = 330
        SP_RP_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        SP_RP_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {SPD_VCCode, SPD_Name, SPD_Dated, SPD_No, SPD_VNo, SPD_VDated, SPD_Amount, SPD_Pending, SPD_RptAmt, SPD_Balance, SPD_Rpt_Detail, SPD_Rpt_Trans, SPD_Rpt_TNo, SPD_UniqueKe, SPD_Days})
        SP_RP_DataGridView.Location = New System.Drawing.Point(47, 205)
        SP_RP_DataGridView.Name = "SP_RP_DataGridView"
        SP_RP_DataGridView.Size = New System.Drawing.Size(984, 148)
        SP_RP_DataGridView.TabIndex = 487
        SP_RP_DataGridView.Visible = False
        SPD_VCCode.HeaderText = "Code"
        SPD_VCCode.Name = "SPD_VCCode"
        SPD_VCCode.Width = 80
        SPD_Name.HeaderText = "Name"
        SPD_Name.Name = "SPD_Name"
        SPD_Name.Width = 300
        SPD_Dated.HeaderText = "Dated"
        SPD_Dated.Name = "SPD_Dated"
        SPD_No.HeaderText = "No"
        SPD_No.Name = "SPD_No"
        SPD_VNo.HeaderText = "V No"
        SPD_VNo.Name = "SPD_VNo"
        SPD_VNo.Visible = False
        SPD_VDated.HeaderText = "V Dated"
        SPD_VDated.Name = "SPD_VDated"
        SPD_VDated.Visible = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        SPD_Amount.DefaultCellStyle = DataGridViewCellStyle5
        SPD_Amount.HeaderText = "Amount"
        SPD_Amount.Name = "SPD_Amount"
        SPD_Pending.HeaderText = "Pending"
        SPD_Pending.Name = "SPD_Pending"
        SPD_Pending.Visible = False
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        SPD_RptAmt.DefaultCellStyle = DataGridViewCellStyle6
        SPD_RptAmt.HeaderText = "Rpt / Rtn "
        SPD_RptAmt.Name = "SPD_RptAmt"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        SPD_Balance.DefaultCellStyle = DataGridViewCellStyle7
        SPD_Balance.HeaderText = "Balance"
        SPD_Balance.Name = "SPD_Balance"
        SPD_Rpt_Detail.HeaderText = "Rpt Detail"
        SPD_Rpt_Detail.Name = "SPD_Rpt_Detail"
        SPD_Rpt_Detail.Width = 125
        SPD_Rpt_Trans.HeaderText = "Trans"
        SPD_Rpt_Trans.Name = "SPD_Rpt_Trans"
        SPD_Rpt_Trans.Visible = False
        SPD_Rpt_TNo.HeaderText = "TNo"
        SPD_Rpt_TNo.Name = "SPD_Rpt_TNo"
        SPD_Rpt_TNo.Visible = False
        SPD_UniqueKe.HeaderText = "UniqueKey"
        SPD_UniqueKe.Name = "SPD_UniqueKe"
        SPD_UniqueKe.Visible = False
        SPD_Days.HeaderText = "Days"
        SPD_Days.Name = "SPD_Days"
        SPD_Days.Width = 40
        RptPay_ListBox_others.FormattingEnabled = True
        RptPay_ListBox_others.Location = New System.Drawing.Point(784, 391)
        RptPay_ListBox_others.Name = "RptPay_ListBox_others"
        RptPay_ListBox_others.Size = New System.Drawing.Size(99, 43)
        RptPay_ListBox_others.TabIndex = 486
        RptPay_ListBox_others.Visible = False
        RptPay_ListBox_RecPay.FormattingEnabled = True
        RptPay_ListBox_RecPay.Location = New System.Drawing.Point(746, 571)
        RptPay_ListBox_RecPay.Name = "RptPay_ListBox_RecPay"
        RptPay_ListBox_RecPay.Size = New System.Drawing.Size(99, 43)
        RptPay_ListBox_RecPay.TabIndex = 485
        RptPay_ListBox_RecPay.Visible = False
        RptPay_ListBox_Op2.FormattingEnabled = True
        RptPay_ListBox_Op2.Location = New System.Drawing.Point(912, 378)
        RptPay_ListBox_Op2.Name = "RptPay_ListBox_Op2"
        RptPay_ListBox_Op2.Size = New System.Drawing.Size(99, 43)
        RptPay_ListBox_Op2.TabIndex = 484
        RptPay_ListBox_Op2.Visible = False
        RptPay_Unq_ListBox.FormattingEnabled = True
        RptPay_Unq_ListBox.Location = New System.Drawing.Point(870, 436)
        RptPay_Unq_ListBox.Name = "RptPay_Unq_ListBox"
        RptPay_Unq_ListBox.Size = New System.Drawing.Size(120, 43)
        RptPay_Unq_ListBox.TabIndex = 483
        RptPay_Unq_ListBox.Visible = False
        RptPay_ListBox.FormattingEnabled = True
        RptPay_ListBox.Location = New System.Drawing.Point(848, 362)
        RptPay_ListBox.Name = "RptPay_ListBox"
        RptPay_ListBox.Size = New System.Drawing.Size(120, 82)
        RptPay_ListBox.TabIndex = 482
        RptPay_ListBox.Visible = False
        RptPmt_DG_Filter_DG.BackgroundColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        RptPmt_DG_Filter_DG.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        RptPmt_DG_Filter_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        RptPmt_DG_Filter_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn1, DataGridViewTextBoxColumn3, DataGridViewTextBoxColumn4, DataGridViewTextBoxColumn5, DataGridViewTextBoxColumn6})
        RptPmt_DG_Filter_DG.EnableHeadersVisualStyles = False
        RptPmt_DG_Filter_DG.Location = New System.Drawing.Point(57, 379)
        RptPmt_DG_Filter_DG.Name = "RptPmt_DG_Filter_DG"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        RptPmt_DG_Filter_DG.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        RptPmt_DG_Filter_DG.Size = New System.Drawing.Size(271, 150)
        RptPmt_DG_Filter_DG.TabIndex = 480
        RptPmt_DG_Filter_DG.Visible = False
        DataGridViewTextBoxColumn1.HeaderText = "Dated"
        DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        DataGridViewTextBoxColumn3.HeaderText = "No"
        DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        DataGridViewTextBoxColumn3.Width = 50
        DataGridViewTextBoxColumn4.HeaderText = "Code"
        DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        DataGridViewTextBoxColumn4.Width = 75
        DataGridViewTextBoxColumn5.HeaderText = "Name"
        DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        DataGridViewTextBoxColumn5.Width = 350
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle10
        DataGridViewTextBoxColumn6.HeaderText = "Amount"
        DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        RptPmt_DG.BackgroundColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        RptPmt_DG.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        RptPmt_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        RptPmt_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {RPD_Date, RPD_No, RPD_VCcode, RPD_VCName, RPD_Amount})
        RptPmt_DG.EnableHeadersVisualStyles = False
        RptPmt_DG.Location = New System.Drawing.Point(221, 359)
        RptPmt_DG.Name = "RptPmt_DG"
        RptPmt_DG.ReadOnly = True
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.Navy
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        RptPmt_DG.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        RptPmt_DG.Size = New System.Drawing.Size(207, 192)
        RptPmt_DG.TabIndex = 479
        RptPmt_DG.Visible = False
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        RPD_Date.DefaultCellStyle = DataGridViewCellStyle13
        RPD_Date.HeaderText = "Dated"
        RPD_Date.Name = "RPD_Date"
        RPD_Date.ReadOnly = True
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        RPD_No.DefaultCellStyle = DataGridViewCellStyle14
        RPD_No.HeaderText = "No"
        RPD_No.Name = "RPD_No"
        RPD_No.ReadOnly = True
        RPD_No.Width = 50
        RPD_VCcode.HeaderText = "Code"
        RPD_VCcode.Name = "RPD_VCcode"
        RPD_VCcode.ReadOnly = True
        RPD_VCcode.Width = 75
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        RPD_VCName.DefaultCellStyle = DataGridViewCellStyle15
        RPD_VCName.HeaderText = "Name"
        RPD_VCName.Name = "RPD_VCName"
        RPD_VCName.ReadOnly = True
        RPD_VCName.Width = 350
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        RPD_Amount.DefaultCellStyle = DataGridViewCellStyle16
        RPD_Amount.HeaderText = "Amount"
        RPD_Amount.Name = "RPD_Amount"
        RPD_Amount.ReadOnly = True
        RptPmt_DG_Show.BackgroundColor = System.Drawing.Color.Lavender
        RptPmt_DG_Show.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        RptPmt_DG_Show.Location = New System.Drawing.Point(658, 196)
        RptPmt_DG_Show.Name = "RptPmt_DG_Show"
        RptPmt_DG_Show.RowHeadersVisible = False
        RptPmt_DG_Show.Size = New System.Drawing.Size(201, 150)
        RptPmt_DG_Show.TabIndex = 326
        RptPmt_DG_Show.Visible = False
        RP_2_ReportMainDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        RP_2_ReportMainDataGridView.Location = New System.Drawing.Point(325, 102)
        RP_2_ReportMainDataGridView.Name = "RP_2_ReportMainDataGridView"
        RP_2_ReportMainDataGridView.Size = New System.Drawing.Size(324, 233)
        RP_2_ReportMainDataGridView.TabIndex = 324
        RP_2_ReportMainDataGridView.Visible = False
        RP_ReportMainDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        RP_ReportMainDataGridView.Location = New System.Drawing.Point(3, 6)
        RP_ReportMainDataGridView.Name = "RP_ReportMainDataGridView"
        RP_ReportMainDataGridView.Size = New System.Drawing.Size(308, 150)
        RP_ReportMainDataGridView.TabIndex = 323
        RP_ProductList_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        RP_ProductList_DataGridView.Location = New System.Drawing.Point(717, 105)
        RP_ProductList_DataGridView.Name = "RP_ProductList_DataGridView"
        RP_ProductList_DataGridView.RowHeadersVisible = False
        RP_ProductList_DataGridView.Size = New System.Drawing.Size(63, 150)
        RP_ProductList_DataGridView.TabIndex = 325
        RP_ProductList_DataGridView.Visible = False
        TabPage2.Controls.Add(GroupBox1)
        TabPage2.Location = New System.Drawing.Point(4, 22)
        TabPage2.Name = "TabPage2"
        TabPage2.Padding = New System.Windows.Forms.Padding(3)
        TabPage2.Size = New System.Drawing.Size(1101, 758)
        TabPage2.TabIndex = 1
        TabPage2.Text = "Setup"
        TabPage2.UseVisualStyleBackColor = True
        GroupBox1.Controls.Add(TabControl2)
        GroupBox1.Location = New System.Drawing.Point(7, 6)
        GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        GroupBox1.Size = New System.Drawing.Size(978, 627)
        GroupBox1.TabIndex = 1
        GroupBox1.TabStop = False
        GroupBox1.Text = "Setting"
        TabControl2.Controls.Add(TabPage16)
        TabControl2.Controls.Add(TabPage17)
        TabControl2.Location = New System.Drawing.Point(10, 18)
        TabControl2.Margin = New System.Windows.Forms.Padding(4)
        TabControl2.Name = "TabControl2"
        TabControl2.SelectedIndex = 0
        TabControl2.Size = New System.Drawing.Size(938, 613)
        TabControl2.TabIndex = 1
        TabPage16.Controls.Add(ALL_Transaction_ListBox)
        TabPage16.Controls.Add(Return_Sale_CheckedListBox)
        TabPage16.Controls.Add(Return_Pur_CheckedListBox)
        TabPage16.Controls.Add(Ld_2LedgerDatagridView_all)
        TabPage16.Controls.Add(RPt_Find_LBox)
        TabPage16.Controls.Add(RPt_Find_TextBox)
        TabPage16.Controls.Add(Scopy_Button)
        TabPage16.Controls.Add(CVListboxMa)
        TabPage16.Controls.Add(Ld_LedgerDatagridView_all)
        TabPage16.Controls.Add(Set_Return_CheckedListBox)
        TabPage16.Controls.Add(Set_Pur_CheckedListBox)
        TabPage16.Controls.Add(Set_Sale_CheckedListBox)
        TabPage16.Controls.Add(VC_DataGridView)
        TabPage16.Controls.Add(Sales_CheckedListBox)
        TabPage16.Location = New System.Drawing.Point(4, 22)
        TabPage16.Margin = New System.Windows.Forms.Padding(4)
        TabPage16.Name = "TabPage16"
        TabPage16.Padding = New System.Windows.Forms.Padding(4)
        TabPage16.Size = New System.Drawing.Size(930, 587)
        TabPage16.TabIndex = 0
        TabPage16.Text = "Setting 1"
        TabPage16.UseVisualStyleBackColor = True
        ALL_Transaction_ListBox.FormattingEnabled = True
        ALL_Transaction_ListBox.Location = New System.Drawing.Point(364, 266)
        ALL_Transaction_ListBox.Name = "ALL_Transaction_ListBox"
        ALL_Transaction_ListBox.Size = New System.Drawing.Size(120, 82)
        ALL_Transaction_ListBox.TabIndex = 13
        ALL_Transaction_ListBox.Visible = False
        Return_Sale_CheckedListBox.Enabled = False
        Return_Sale_CheckedListBox.FormattingEnabled = True
        Return_Sale_CheckedListBox.Location = New System.Drawing.Point(168, 63)
        Return_Sale_CheckedListBox.Name = "Return_Sale_CheckedListBox"
        Return_Sale_CheckedListBox.Size = New System.Drawing.Size(139, 184)
        Return_Sale_CheckedListBox.TabIndex = 12
        Return_Sale_CheckedListBox.ThreeDCheckBoxes = True
        Return_Pur_CheckedListBox.Enabled = False
        Return_Pur_CheckedListBox.FormattingEnabled = True
        Return_Pur_CheckedListBox.Location = New System.Drawing.Point(498, 59)
        Return_Pur_CheckedListBox.Name = "Return_Pur_CheckedListBox"
        Return_Pur_CheckedListBox.Size = New System.Drawing.Size(139, 184)
        Return_Pur_CheckedListBox.TabIndex = 11
        Return_Pur_CheckedListBox.ThreeDCheckBoxes = True
        Ld_2LedgerDatagridView_all.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Ld_2LedgerDatagridView_all.Location = New System.Drawing.Point(195, 443)
        Ld_2LedgerDatagridView_all.Name = "Ld_2LedgerDatagridView_all"
        Ld_2LedgerDatagridView_all.Size = New System.Drawing.Size(728, 174)
        Ld_2LedgerDatagridView_all.TabIndex = 10
        Ld_2LedgerDatagridView_all.Visible = False
        RPt_Find_LBox.FormattingEnabled = True
        RPt_Find_LBox.Location = New System.Drawing.Point(77, 255)
        RPt_Find_LBox.Name = "RPt_Find_LBox"
        RPt_Find_LBox.Size = New System.Drawing.Size(277, 17)
        RPt_Find_LBox.TabIndex = 9
        RPt_Find_LBox.Visible = False
        RPt_Find_TextBox.Location = New System.Drawing.Point(734, 142)
        RPt_Find_TextBox.MaxLength = 327672
        RPt_Find_TextBox.Multiline = True
        RPt_Find_TextBox.Name = "RPt_Find_TextBox"
        RPt_Find_TextBox.Size = New System.Drawing.Size(184, 110)
        RPt_Find_TextBox.TabIndex = 8
        RPt_Find_TextBox.Visible = False
        Scopy_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Scopy_Button.Location = New System.Drawing.Point(100, 281)
        Scopy_Button.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Scopy_Button.Name = "Scopy_Button"
        Scopy_Button.Size = New System.Drawing.Size(35, 35)
        Scopy_Button.TabIndex = 7
        Scopy_Button.Text = "Copy"
        Scopy_Button.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Scopy_Button.UseVisualStyleBackColor = True
        Scopy_Button.Visible = False
        CVListboxMa.FormattingEnabled = True
        CVListboxMa.Location = New System.Drawing.Point(766, 55)
        CVListboxMa.Name = "CVListboxMa"
        CVListboxMa.Size = New System.Drawing.Size(120, 82)
        CVListboxMa.TabIndex = 6
        CVListboxMa.Visible = False
        Ld_LedgerDatagridView_all.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Ld_LedgerDatagridView_all.Location = New System.Drawing.Point(193, 266)
        Ld_LedgerDatagridView_all.Name = "Ld_LedgerDatagridView_all"
        Ld_LedgerDatagridView_all.Size = New System.Drawing.Size(728, 174)
        Ld_LedgerDatagridView_all.TabIndex = 5
        Ld_LedgerDatagridView_all.Visible = False
        Set_Return_CheckedListBox.Enabled = False
        Set_Return_CheckedListBox.FormattingEnabled = True
        Set_Return_CheckedListBox.Location = New System.Drawing.Point(649, 63)
        Set_Return_CheckedListBox.Name = "Set_Return_CheckedListBox"
        Set_Return_CheckedListBox.Size = New System.Drawing.Size(125, 184)
        Set_Return_CheckedListBox.TabIndex = 4
        Set_Return_CheckedListBox.ThreeDCheckBoxes = True
        Set_Pur_CheckedListBox.Enabled = False
        Set_Pur_CheckedListBox.FormattingEnabled = True
        Set_Pur_CheckedListBox.Location = New System.Drawing.Point(334, 62)
        Set_Pur_CheckedListBox.Name = "Set_Pur_CheckedListBox"
        Set_Pur_CheckedListBox.Size = New System.Drawing.Size(147, 184)
        Set_Pur_CheckedListBox.TabIndex = 3
        Set_Sale_CheckedListBox.Enabled = False
        Set_Sale_CheckedListBox.FormattingEnabled = True
        Set_Sale_CheckedListBox.Location = New System.Drawing.Point(14, 62)
        Set_Sale_CheckedListBox.Name = "Set_Sale_CheckedListBox"
        Set_Sale_CheckedListBox.Size = New System.Drawing.Size(139, 184)
        Set_Sale_CheckedListBox.TabIndex = 2
        Set_Sale_CheckedListBox.ThreeDCheckBoxes = True
        VC_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        VC_DataGridView.Location = New System.Drawing.Point(59, 351)
        VC_DataGridView.Name = "VC_DataGridView"
        VC_DataGridView.Size = New System.Drawing.Size(107, 177)
        VC_DataGridView.TabIndex = 0
        VC_DataGridView.Visible = False
        Sales_CheckedListBox.FormattingEnabled = True
        Sales_CheckedListBox.Location = New System.Drawing.Point(165, 279)
        Sales_CheckedListBox.Name = "Sales_CheckedListBox"
        Sales_CheckedListBox.Size = New System.Drawing.Size(171, 34)
        Sales_CheckedListBox.TabIndex = 1
        Sales_CheckedListBox.Visible = False
        TabPage17.Controls.Add(GroupBox7)
        TabPage17.Location = New System.Drawing.Point(4, 22)
        TabPage17.Margin = New System.Windows.Forms.Padding(4)
        TabPage17.Name = "TabPage17"
        TabPage17.Padding = New System.Windows.Forms.Padding(4)
        TabPage17.Size = New System.Drawing.Size(930, 587)
        TabPage17.TabIndex = 1
        TabPage17.Text = "Setting 2"
        TabPage17.UseVisualStyleBackColor = True
        GroupBox7.Controls.Add(Save_GST_Btn)
        GroupBox7.Controls.Add(B2B_Inv_Amt_Round_0_CheckBox)
        GroupBox7.Location = New System.Drawing.Point(10, 100)
        GroupBox7.Name = "GroupBox7"
        GroupBox7.Size = New System.Drawing.Size(544, 205)
        GroupBox7.TabIndex = 13
        GroupBox7.TabStop = False
        GroupBox7.Text = "GST Setting"
        Save_GST_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Save_GST_Btn.Location = New System.Drawing.Point(11, 99)
        Save_GST_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Save_GST_Btn.Name = "Save_GST_Btn"
        Save_GST_Btn.Size = New System.Drawing.Size(35, 35)
        Save_GST_Btn.TabIndex = 12
        Save_GST_Btn.Text = "Save"
        Save_GST_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Save_GST_Btn.UseVisualStyleBackColor = True
        B2B_Inv_Amt_Round_0_CheckBox.AutoSize = True
        B2B_Inv_Amt_Round_0_CheckBox.Location = New System.Drawing.Point(11, 140)
        B2B_Inv_Amt_Round_0_CheckBox.Name = "B2B_Inv_Amt_Round_0_CheckBox"
        B2B_Inv_Amt_Round_0_CheckBox.Size = New System.Drawing.Size(179, 17)
        B2B_Inv_Amt_Round_0_CheckBox.TabIndex = 11
        B2B_Inv_Amt_Round_0_CheckBox.Text = "B2B Invoice Amount Rounded 0"
        B2B_Inv_Amt_Round_0_CheckBox.UseVisualStyleBackColor = True
        TabPage3.Controls.Add(JWMfg_GroupBox)
        TabPage3.Controls.Add(GST_TabControl)
        TabPage3.Controls.Add(GSTr1_GroupBox8)
        TabPage3.Location = New System.Drawing.Point(4, 22)
        TabPage3.Name = "TabPage3"
        TabPage3.Padding = New System.Windows.Forms.Padding(3)
        TabPage3.Size = New System.Drawing.Size(1101, 758)
        TabPage3.TabIndex = 2
        TabPage3.Text = "GST"
        TabPage3.UseVisualStyleBackColor = True
        JWMfg_GroupBox.Controls.Add(Close_JWMFG_Button)
        JWMfg_GroupBox.Controls.Add(TabControl_JWMfg)
        JWMfg_GroupBox.Controls.Add(Button6)
        JWMfg_GroupBox.Location = New System.Drawing.Point(878, 37)
        JWMfg_GroupBox.Name = "JWMfg_GroupBox"
        JWMfg_GroupBox.Size = New System.Drawing.Size(342, 154)
        JWMfg_GroupBox.TabIndex = 329
        JWMfg_GroupBox.TabStop = False
        JWMfg_GroupBox.Text = "Job Work Manufacture Report"
        JWMfg_GroupBox.Visible = False
        Close_JWMFG_Button.Location = New System.Drawing.Point(578, 16)
        Close_JWMFG_Button.Margin = New System.Windows.Forms.Padding(2)
        Close_JWMFG_Button.Name = "Close_JWMFG_Button"
        Close_JWMFG_Button.Size = New System.Drawing.Size(22, 22)
        Close_JWMFG_Button.TabIndex = 271
        Close_JWMFG_Button.Text = "X"
        Close_JWMFG_Button.UseVisualStyleBackColor = True
        TabControl_JWMfg.Controls.Add(TabPage48)
        TabControl_JWMfg.Controls.Add(TabPage49)
        TabControl_JWMfg.Controls.Add(TabPage50)
        TabControl_JWMfg.Location = New System.Drawing.Point(4, 17)
        TabControl_JWMfg.Name = "TabControl_JWMfg"
        TabControl_JWMfg.SelectedIndex = 0
        TabControl_JWMfg.Size = New System.Drawing.Size(493, 276)
        TabControl_JWMfg.TabIndex = 0
        TabPage48.Controls.Add(Mfg_JW_DataGridView)
        TabPage48.Location = New System.Drawing.Point(4, 22)
        TabPage48.Name = "TabPage48"
        TabPage48.Padding = New System.Windows.Forms.Padding(3)
        TabPage48.Size = New System.Drawing.Size(485, 250)
        TabPage48.TabIndex = 11
        TabPage48.Text = "Mfg_to_JW"
        TabPage48.UseVisualStyleBackColor = True
        Mfg_JW_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Mfg_JW_DataGridView.Location = New System.Drawing.Point(19, 22)
        Mfg_JW_DataGridView.Name = "Mfg_JW_DataGridView"
        Mfg_JW_DataGridView.Size = New System.Drawing.Size(120, 63)
        Mfg_JW_DataGridView.TabIndex = 3
        Mfg_JW_DataGridView.Visible = False
        TabPage49.Controls.Add(JW_Mfg_DataGridView)
        TabPage49.Location = New System.Drawing.Point(4, 22)
        TabPage49.Name = "TabPage49"
        TabPage49.Padding = New System.Windows.Forms.Padding(3)
        TabPage49.Size = New System.Drawing.Size(485, 250)
        TabPage49.TabIndex = 12
        TabPage49.Text = "JW_to_Mfg"
        TabPage49.UseVisualStyleBackColor = True
        JW_Mfg_DataGridView.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        JW_Mfg_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        JW_Mfg_DataGridView.Location = New System.Drawing.Point(16, 10)
        JW_Mfg_DataGridView.Name = "JW_Mfg_DataGridView"
        JW_Mfg_DataGridView.Size = New System.Drawing.Size(176, 129)
        JW_Mfg_DataGridView.TabIndex = 3
        JW_Mfg_DataGridView.Visible = False
        TabPage50.Location = New System.Drawing.Point(4, 22)
        TabPage50.Name = "TabPage50"
        TabPage50.Padding = New System.Windows.Forms.Padding(3)
        TabPage50.Size = New System.Drawing.Size(485, 250)
        TabPage50.TabIndex = 13
        TabPage50.Text = "Other"
        TabPage50.UseVisualStyleBackColor = True
        Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button6.Location = New System.Drawing.Point(55, 17)
        Button6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Button6.Name = "Button6"
        Button6.Size = New System.Drawing.Size(43, 23)
        Button6.TabIndex = 270
        Button6.Tag = "New"
        Button6.Text = "Copy"
        Button6.UseVisualStyleBackColor = True
        GST_TabControl.Alignment = System.Windows.Forms.TabAlignment.Left
        GST_TabControl.Controls.Add(GSTR1_TabPage)
        GST_TabControl.Controls.Add(GSTR_2_TabPage)
        GST_TabControl.Location = New System.Drawing.Point(8, 8)
        GST_TabControl.Multiline = True
        GST_TabControl.Name = "GST_TabControl"
        GST_TabControl.SelectedIndex = 0
        GST_TabControl.Size = New System.Drawing.Size(613, 432)
        GST_TabControl.TabIndex = 328
        GSTR1_TabPage.Controls.Add(TabControl_Mfg_JW)
        GSTR1_TabPage.Location = New System.Drawing.Point(23, 4)
        GSTR1_TabPage.Name = "GSTR1_TabPage"
        GSTR1_TabPage.Padding = New System.Windows.Forms.Padding(3)
        GSTR1_TabPage.Size = New System.Drawing.Size(586, 424)
        GSTR1_TabPage.TabIndex = 0
        GSTR1_TabPage.Text = "GSTR-1"
        GSTR1_TabPage.UseVisualStyleBackColor = True
        TabControl_Mfg_JW.Controls.Add(RP_3_ReportMainDataGridView)
        TabControl_Mfg_JW.Controls.Add(TabPage20)
        TabControl_Mfg_JW.Controls.Add(TabPage22)
        TabControl_Mfg_JW.Controls.Add(TabPage23)
        TabControl_Mfg_JW.Controls.Add(TabPage24)
        TabControl_Mfg_JW.Controls.Add(TabPage25)
        TabControl_Mfg_JW.Controls.Add(TabPage26)
        TabControl_Mfg_JW.Controls.Add(TabPage27)
        TabControl_Mfg_JW.Controls.Add(TabPage28)
        TabControl_Mfg_JW.Controls.Add(TabPage29)
        TabControl_Mfg_JW.Controls.Add(TabPage37)
        TabControl_Mfg_JW.Controls.Add(TabPage_JW_Mfg)
        TabControl_Mfg_JW.Location = New System.Drawing.Point(18, 22)
        TabControl_Mfg_JW.Name = "TabControl_Mfg_JW"
        TabControl_Mfg_JW.SelectedIndex = 0
        TabControl_Mfg_JW.Size = New System.Drawing.Size(756, 337)
        TabControl_Mfg_JW.TabIndex = 0
        RP_3_ReportMainDataGridView.Controls.Add(b2b_DataGridView)
        RP_3_ReportMainDataGridView.Controls.Add(Barcode_ListBox)
        RP_3_ReportMainDataGridView.Location = New System.Drawing.Point(4, 22)
        RP_3_ReportMainDataGridView.Name = "RP_3_ReportMainDataGridView"
        RP_3_ReportMainDataGridView.Padding = New System.Windows.Forms.Padding(3)
        RP_3_ReportMainDataGridView.Size = New System.Drawing.Size(748, 311)
        RP_3_ReportMainDataGridView.TabIndex = 1
        RP_3_ReportMainDataGridView.Text = "b2b"
        RP_3_ReportMainDataGridView.UseVisualStyleBackColor = True
        b2b_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        b2b_DataGridView.Location = New System.Drawing.Point(2, 23)
        b2b_DataGridView.Name = "b2b_DataGridView"
        b2b_DataGridView.Size = New System.Drawing.Size(677, 221)
        b2b_DataGridView.TabIndex = 1
        Barcode_ListBox.FormattingEnabled = True
        Barcode_ListBox.Location = New System.Drawing.Point(456, -17)
        Barcode_ListBox.Name = "Barcode_ListBox"
        Barcode_ListBox.Size = New System.Drawing.Size(104, 43)
        Barcode_ListBox.TabIndex = 338
        Barcode_ListBox.Visible = False
        TabPage20.Controls.Add(b2cl_DataGridView)
        TabPage20.Location = New System.Drawing.Point(4, 22)
        TabPage20.Name = "TabPage20"
        TabPage20.Size = New System.Drawing.Size(748, 311)
        TabPage20.TabIndex = 2
        TabPage20.Text = "b2cl"
        TabPage20.UseVisualStyleBackColor = True
        b2cl_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        b2cl_DataGridView.Location = New System.Drawing.Point(11, ROW_HGT)
        b2cl_DataGridView.Name = "b2cl_DataGridView"
        b2cl_DataGridView.Size = New System.Drawing.Size(697, 234)
        b2cl_DataGridView.TabIndex = 2
        TabPage22.Controls.Add(b2cs_DataGridView)
        TabPage22.Controls.Add(B2cs_LBox)
        TabPage22.Location = New System.Drawing.Point(4, 22)
        TabPage22.Name = "TabPage22"
        TabPage22.Size = New System.Drawing.Size(748, 311)
        TabPage22.TabIndex = 3
        TabPage22.Text = "b2cs"
        TabPage22.UseVisualStyleBackColor = True
        b2cs_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        b2cs_DataGridView.Location = New System.Drawing.Point(3, 74)
        b2cs_DataGridView.Name = "b2cs_DataGridView"
        b2cs_DataGridView.Size = New System.Drawing.Size(697, 234)
        b2cs_DataGridView.TabIndex = 2
        B2cs_LBox.FormattingEnabled = True
        B2cs_LBox.Location = New System.Drawing.Point(130, 313)
        B2cs_LBox.Name = "B2cs_LBox"
        B2cs_LBox.Size = New System.Drawing.Size(120, 82)
        B2cs_LBox.TabIndex = 3
        TabPage23.Controls.Add(hsn_DataGridView)
        TabPage23.Controls.Add(hsn_Main_DG)
        TabPage23.Location = New System.Drawing.Point(4, 22)
        TabPage23.Name = "TabPage23"
        TabPage23.Size = New System.Drawing.Size(748, 311)
        TabPage23.TabIndex = 4
        TabPage23.Text = "hsn"
        TabPage23.UseVisualStyleBackColor = True
        hsn_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        hsn_DataGridView.Location = New System.Drawing.Point(12, 74)
        hsn_DataGridView.Name = "hsn_DataGridView"
        hsn_DataGridView.Size = New System.Drawing.Size(628, 90)
        hsn_DataGridView.TabIndex = 2
        hsn_Main_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        hsn_Main_DG.Location = New System.Drawing.Point(105, 170)
        hsn_Main_DG.Name = "hsn_Main_DG"
        hsn_Main_DG.Size = New System.Drawing.Size(509, 206)
        hsn_Main_DG.TabIndex = 3
        TabPage24.Location = New System.Drawing.Point(4, 22)
        TabPage24.Name = "TabPage24"
        TabPage24.Padding = New System.Windows.Forms.Padding(3)
        TabPage24.Size = New System.Drawing.Size(748, 311)
        TabPage24.TabIndex = 5
        TabPage24.Text = "cdnr"
        TabPage24.UseVisualStyleBackColor = True
        TabPage25.Location = New System.Drawing.Point(4, 22)
        TabPage25.Name = "TabPage25"
        TabPage25.Size = New System.Drawing.Size(748, 311)
        TabPage25.TabIndex = 6
        TabPage25.Text = "cdnur"
        TabPage25.UseVisualStyleBackColor = True
        TabPage26.Location = New System.Drawing.Point(4, 22)
        TabPage26.Name = "TabPage26"
        TabPage26.Size = New System.Drawing.Size(748, 311)
        TabPage26.TabIndex = 7
        TabPage26.Text = "exp"
        TabPage26.UseVisualStyleBackColor = True
        TabPage27.Location = New System.Drawing.Point(4, 22)
        TabPage27.Name = "TabPage27"
        TabPage27.Size = New System.Drawing.Size(748, 311)
        TabPage27.TabIndex = 8
        TabPage27.Text = "at"
        TabPage27.UseVisualStyleBackColor = True
        TabPage28.Location = New System.Drawing.Point(4, 22)
        TabPage28.Name = "TabPage28"
        TabPage28.Size = New System.Drawing.Size(748, 311)
        TabPage28.TabIndex = 9
        TabPage28.Text = "atadj"
        TabPage28.UseVisualStyleBackColor = True
        TabPage29.Controls.Add(GSTR_1_ListBox)
        TabPage29.Location = New System.Drawing.Point(4, 22)
        TabPage29.Name = "TabPage29"
        TabPage29.Size = New System.Drawing.Size(748, 311)
        TabPage29.TabIndex = 10
        TabPage29.Text = "exemp"
        TabPage29.UseVisualStyleBackColor = True
        GSTR_1_ListBox.FormattingEnabled = True
        GSTR_1_ListBox.Location = New System.Drawing.Point(105, 84)
        GSTR_1_ListBox.Name = "GSTR_1_ListBox"
        GSTR_1_ListBox.Size = New System.Drawing.Size(187, 173)
        GSTR_1_ListBox.TabIndex = 7
        TabPage37.Controls.Add(GST_SummaryDGView)
        TabPage37.Controls.Add(GST_SummaryListBox)
        TabPage37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabPage37.Location = New System.Drawing.Point(4, 22)
        TabPage37.Name = "TabPage37"
        TabPage37.Padding = New System.Windows.Forms.Padding(3)
        TabPage37.Size = New System.Drawing.Size(748, 311)
        TabPage37.TabIndex = 11
        TabPage37.Text = "Summary"
        TabPage37.UseVisualStyleBackColor = True
        GST_SummaryDGView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        GST_SummaryDGView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Summ_GSTIN, Summ_RecName, Summ_NoofInvoice, Summ_TotalTax, Summ_IGST, Summ_CGST, Summ_SGST, Summ_CESS})
        GST_SummaryDGView.Location = New System.Drawing.Point(283, 186)
        GST_SummaryDGView.Name = "GST_SummaryDGView"
        GST_SummaryDGView.RowTemplate.Height = 24
        GST_SummaryDGView.Size = New System.Drawing.Size(665, 192)
        GST_SummaryDGView.TabIndex = 2
        Summ_GSTIN.HeaderText = "GSTIN"
        Summ_GSTIN.Name = "Summ_GSTIN"
        Summ_GSTIN.Width = 200
        Summ_RecName.HeaderText = "Receiver Name"
        Summ_RecName.Name = "Summ_RecName"
        Summ_RecName.Width = 350
        Summ_NoofInvoice.HeaderText = "No. of Invoices"
        Summ_NoofInvoice.Name = "Summ_NoofInvoice"
        Summ_TotalTax.HeaderText = "Total Taxable Value"
        Summ_TotalTax.Name = "Summ_TotalTax"
        Summ_TotalTax.Width = 170
        Summ_IGST.HeaderText = "Integrated Tax"
        Summ_IGST.Name = "Summ_IGST"
        Summ_IGST.Width = 120
        Summ_CGST.HeaderText = "Central Tax"
        Summ_CGST.Name = "Summ_CGST"
        Summ_CGST.Width = 120
        Summ_SGST.HeaderText = "State/UT"
        Summ_SGST.Name = "Summ_SGST"
        Summ_SGST.Width = 120
        Summ_CESS.HeaderText = "CESS"
        Summ_CESS.Name = "Summ_CESS"
        Summ_CESS.Width = 120
        GST_SummaryListBox.FormattingEnabled = True
        GST_SummaryListBox.ItemHeight = ROW_HGT
        GST_SummaryListBox.Location = New System.Drawing.Point(470, 70)
        GST_SummaryListBox.Name = "GST_SummaryListBox"
        GST_SummaryListBox.Size = New System.Drawing.Size(144, 24)
        GST_SummaryListBox.TabIndex = 3
        TabPage_JW_Mfg.Location = New System.Drawing.Point(4, 22)
        TabPage_JW_Mfg.Name = "TabPage_JW_Mfg"
        TabPage_JW_Mfg.Padding = New System.Windows.Forms.Padding(3)
        TabPage_JW_Mfg.Size = New System.Drawing.Size(748, 311)
        TabPage_JW_Mfg.TabIndex = 12
        TabPage_JW_Mfg.Text = "New2"
        TabPage_JW_Mfg.UseVisualStyleBackColor = True
        GSTR_2_TabPage.Controls.Add(Tab_GSTOther)
        GSTR_2_TabPage.Controls.Add(GSTR2_TabControl)
        GSTR_2_TabPage.Location = New System.Drawing.Point(23, 4)
        GSTR_2_TabPage.Name = "GSTR_2_TabPage"
        GSTR_2_TabPage.Padding = New System.Windows.Forms.Padding(3)
        GSTR_2_TabPage.Size = New System.Drawing.Size(586, 424)
        GSTR_2_TabPage.TabIndex = 1
        GSTR_2_TabPage.Text = "GSTR-2"
        GSTR_2_TabPage.UseVisualStyleBackColor = True
        Tab_GSTOther.Controls.Add(TabPage33)
        Tab_GSTOther.Controls.Add(TabPage34)
        Tab_GSTOther.Controls.Add(TabPage35)
        Tab_GSTOther.Controls.Add(TabPage36)
        Tab_GSTOther.Location = New System.Drawing.Point(60, 276)
        Tab_GSTOther.Name = "Tab_GSTOther"
        Tab_GSTOther.SelectedIndex = 0
        Tab_GSTOther.Size = New System.Drawing.Size(1160, 432)
        Tab_GSTOther.TabIndex = 4
        Tab_GSTOther.Visible = False
        TabPage33.Controls.Add(CSDG_FontName_CoBox)
        TabPage33.Controls.Add(Label52)
        TabPage33.Controls.Add(CSDG_Font_CoBox)
        TabPage33.Controls.Add(Label53)
        TabPage33.Controls.Add(ReportSame_Label)
        TabPage33.Controls.Add(Save_PRS2_Button)
        TabPage33.Controls.Add(CustomSetting_DG)
        TabPage33.Location = New System.Drawing.Point(4, 22)
        TabPage33.Name = "TabPage33"
        TabPage33.Padding = New System.Windows.Forms.Padding(3)
        TabPage33.Size = New System.Drawing.Size(1152, 406)
        TabPage33.TabIndex = 0
        TabPage33.Text = "TabPage33"
        TabPage33.UseVisualStyleBackColor = True
        CSDG_FontName_CoBox.BackColor = System.Drawing.Color.LightCyan
        CSDG_FontName_CoBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CSDG_FontName_CoBox.FormattingEnabled = True
        CSDG_FontName_CoBox.Items.AddRange(New Object() {"Arial", "Arial Black", "Comic Sans MS", "Consolas", "Courier New", "Georgia", "Helvetica", "Impact", "Microsoft Sans Serif", "Tahoma", "Times New Roman", "Verdana"})
        CSDG_FontName_CoBox.Location = New System.Drawing.Point(924, 8)
        CSDG_FontName_CoBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CSDG_FontName_CoBox.Name = "CSDG_FontName_CoBox"
        CSDG_FontName_CoBox.Size = New System.Drawing.Size(118, 21)
        CSDG_FontName_CoBox.Sorted = True
        CSDG_FontName_CoBox.TabIndex = 453
    End Sub
End Class
