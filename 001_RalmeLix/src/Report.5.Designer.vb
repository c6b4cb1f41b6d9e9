Partial Class Report
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.NewDataGridView2.RowTemplate.Height = 24
        Me.NewDataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.NewDataGridView2.Size = New System.Drawing.Size(74, 44)
        Me.NewDataGridView2.TabIndex = 492
        Me.NewDataGridView2.TabStop = False
        Me.NewDataGridView2.Visible = False
        Me.ToolTip_ALL.AutoPopDelay = 5000000
        Me.ToolTip_ALL.InitialDelay = 0
        Me.ToolTip_ALL.IsBalloon = True
        Me.ToolTip_ALL.OwnerDraw = True
        Me.ToolTip_ALL.ReshowDelay = 100
        Me.ToolTip_ALL.ShowAlways = True
        Me.ToolTip_ALL.UseAnimation = False
        Me.Other_AC_View_DG.BackgroundColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Other_AC_View_DG.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Other_AC_View_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Other_AC_View_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OAV_Code, Me.OAV_Name})
        Me.Other_AC_View_DG.EnableHeadersVisualStyles = False
        Me.Other_AC_View_DG.Location = New System.Drawing.Point(6, 132)
        Me.Other_AC_View_DG.Name = "Other_AC_View_DG"
        Me.Other_AC_View_DG.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Other_AC_View_DG.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Other_AC_View_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Other_AC_View_DG.Size = New System.Drawing.Size(103, 38)
        Me.Other_AC_View_DG.TabIndex = 493
        Me.Other_AC_View_DG.Visible = False
        Me.OAV_Code.HeaderText = "Code"
        Me.OAV_Code.Name = "OAV_Code"
        Me.OAV_Code.ReadOnly = True
        Me.OAV_Code.Width = 75
        Me.OAV_Name.HeaderText = "Name"
        Me.OAV_Name.Name = "OAV_Name"
        Me.OAV_Name.ReadOnly = True
        Me.OAV_Name.Width = 350
        Me.GoTo_Button.BackColor = System.Drawing.Color.White
        Me.GoTo_Button.Font = New System.Drawing.Font("Britannic Bold", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GoTo_Button.ForeColor = System.Drawing.Color.SaddleBrown
        Me.GoTo_Button.Location = New System.Drawing.Point(172, 61)
        Me.GoTo_Button.Name = "GoTo_Button"
        Me.GoTo_Button.Size = New System.Drawing.Size(40, 38)
        Me.GoTo_Button.TabIndex = 532
        Me.GoTo_Button.Text = "Go To =>"
        Me.GoTo_Button.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GoTo_Button.UseVisualStyleBackColor = False
        Me.Goto_ListBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Goto_ListBox.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Goto_ListBox.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Goto_ListBox.FormattingEnabled = True
        Me.Goto_ListBox.ItemHeight = 15
        Me.Goto_ListBox.Location = New System.Drawing.Point(215, 64)
        Me.Goto_ListBox.Name = "Goto_ListBox"
        Me.Goto_ListBox.Size = New System.Drawing.Size(77, 34)
        Me.Goto_ListBox.TabIndex = 531
        Me.Goto_ListBox.Visible = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1508, 815)
        Me.Controls.Add(Me.GoTo_Button)
        Me.Controls.Add(Me.Goto_ListBox)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PRS_Setting_GroupBox2)
        Me.Controls.Add(Me.RP_TabControl4)
        Me.Controls.Add(Me.Other_AC_View_DG)
        Me.Controls.Add(Me.CustListGroupBox2)
        Me.Controls.Add(Me.InternalFilter_GroupBox)
        Me.Controls.Add(Me.Temp_ALL_DG)
        Me.Controls.Add(Me.Setting_GroupBox2)
        Me.Controls.Add(Me.RP_Filter_GroupBox9)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.CV_ListforAll_Tab)
        Me.Controls.Add(Me.LoginPanel1)
        Me.Controls.Add(Me.Sale_Panel)
        Me.Controls.Add(Me.ALL_Item_Code_List)
        Me.Controls.Add(Me.Temp_Text_All_DateTimePicker)
        Me.Controls.Add(Me.NewDataGridView2)
        Me.Name = "Report"
        Me.Text = "Form2"
        Me.Sale_Panel.ResumeLayout(False)
        Me.Sale_Panel.PerformLayout()
        Me.Report_Control_GroupBox2.ResumeLayout(False)
        Me.Report_Control_GroupBox2.PerformLayout()
        Me.RP_Filter_GroupBox9.ResumeLayout(False)
        Me.RP_Filter_GroupBox9.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.ChartPanel.ResumeLayout(False)
        Me.ChartPanel.PerformLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RP_ReportMain_Panel7.ResumeLayout(False)
        CType(Me.SP_RP_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RptPmt_DG_Filter_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RptPmt_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RptPmt_DG_Show, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RP_2_ReportMainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RP_ReportMainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RP_ProductList_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        CType(Me.Ld_2LedgerDatagridView_all, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ld_LedgerDatagridView_all, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VC_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage17.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.JWMfg_GroupBox.ResumeLayout(False)
        Me.TabControl_JWMfg.ResumeLayout(False)
        Me.TabPage48.ResumeLayout(False)
        CType(Me.Mfg_JW_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage49.ResumeLayout(False)
        CType(Me.JW_Mfg_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GST_TabControl.ResumeLayout(False)
        Me.GSTR1_TabPage.ResumeLayout(False)
        Me.TabControl_Mfg_JW.ResumeLayout(False)
        Me.RP_3_ReportMainDataGridView.ResumeLayout(False)
        CType(Me.b2b_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage20.ResumeLayout(False)
        CType(Me.b2cl_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage22.ResumeLayout(False)
        CType(Me.b2cs_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage23.ResumeLayout(False)
        CType(Me.hsn_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hsn_Main_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage29.ResumeLayout(False)
        Me.TabPage37.ResumeLayout(False)
        CType(Me.GST_SummaryDGView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GSTR_2_TabPage.ResumeLayout(False)
        Me.Tab_GSTOther.ResumeLayout(False)
        Me.TabPage33.ResumeLayout(False)
        Me.TabPage33.PerformLayout()
        CType(Me.CustomSetting_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage34.ResumeLayout(False)
        CType(Me.CUPR_DG_CustView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage35.ResumeLayout(False)
        CType(Me.CUPR_DG_View, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage36.ResumeLayout(False)
        CType(Me.CUPR_DG_Main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GSTR2_TabControl.ResumeLayout(False)
        Me.TabPage19.ResumeLayout(False)
        CType(Me.G2_B2B_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage21.ResumeLayout(False)
        CType(Me.G2_Summary_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage30.ResumeLayout(False)
        CType(Me.G2_HSNSUM_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GSTr1_GroupBox8.ResumeLayout(False)
        Me.GSTr1_GroupBox8.PerformLayout()
        CType(Me.GSTR1_Main_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gst1_Main_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        CType(Me.Stock_History_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stk_PriceDt_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Consumption_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PR_DG_View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PR_DG_Main, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PR_DG_View2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoginPanel1.ResumeLayout(False)
        Me.LoginPanel1.PerformLayout()
        Me.CustListGroupBox2.ResumeLayout(False)
        CType(Me.Cust_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RP_TabControl4.ResumeLayout(False)
        Me.TabPage31.ResumeLayout(False)
        Me.RP_MainGroupBox3.ResumeLayout(False)
        Me.RP_MainGroupBox3.PerformLayout()
        CType(Me.RP_PreFormula_DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RP_Pre_DBNameDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RP_DummyPanel7.ResumeLayout(False)
        Me.RP_DummyPanel7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.Itm_MDGV0001_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RP_Pre_DBandFormulaDataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MDGV0001_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RP_SettingSavedDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage32.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Gst_Inv_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.ItemViewExecute_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemDataMaster_Show_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemDataMaster_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NRPT_ItemSetting_Formula_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NRPT_ItemSetting_Data_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Set_Any_Det_GroupBox11.ResumeLayout(False)
        CType(Me.Details_Any_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Set_Any_Sum_GroupBox11.ResumeLayout(False)
        Me.Set_Any_Sum_GroupBox11.PerformLayout()
        CType(Me.Summary_Any_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Main_Set_Any_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MailPanel.ResumeLayout(False)
        Me.MailPanel.PerformLayout()
        CType(Me.Mail_Setup_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.PRS_Setting_GroupBox2.ResumeLayout(False)
        Me.PRS_Setting_GroupBox2.PerformLayout()
        CType(Me.PRSetting_Priority_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PRSetting_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Setting_GroupBox2.ResumeLayout(False)
        Me.Setting_GroupBox2.PerformLayout()
        Me.De_PrintingGroupBox1.ResumeLayout(False)
        Me.De_PrintingGroupBox1.PerformLayout()
        CType(Me.RM_Setting_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Temp_ALL_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InternalFilter_GroupBox.ResumeLayout(False)
        Me.InternalFilter_GroupBox.PerformLayout()
        CType(Me.NewDataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Other_AC_View_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
