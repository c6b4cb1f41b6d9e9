Partial Class eInvoice
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TM_GroupBox.Location = New System.Drawing.Point(970, 5)
        Me.TM_GroupBox.Name = "TM_GroupBox"
        Me.TM_GroupBox.Size = New System.Drawing.Size(810, 42)
        Me.TM_GroupBox.TabIndex = 504
        Me.TM_GroupBox.TabStop = False
        Me.TM_GroupBox.Text = "Transporter Master"
        Me.TM_GroupBox.Visible = False
        '
        'TM_DG
        '
        Me.TM_DG.BackgroundColor = System.Drawing.Color.AntiqueWhite
        Me.TM_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TM_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TD_Gstin, Me.TD_Name})
        Me.TM_DG.Location = New System.Drawing.Point(5, 37)
        Me.TM_DG.Name = "TM_DG"
        Me.TM_DG.ReadOnly = True
        Me.TM_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TM_DG.Size = New System.Drawing.Size(540, 222)
        Me.TM_DG.TabIndex = 0
        '
        'TD_Gstin
        '
        Me.TD_Gstin.HeaderText = "GSTIN / Transprter ID"
        Me.TD_Gstin.Name = "TD_Gstin"
        Me.TD_Gstin.ReadOnly = True
        Me.TD_Gstin.Width = 150
        '
        'TD_Name
        '
        Me.TD_Name.HeaderText = "Name"
        Me.TD_Name.Name = "TD_Name"
        Me.TD_Name.ReadOnly = True
        Me.TD_Name.Width = 300
        '
        'TM_Saved_DG
        '
        Me.TM_Saved_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TM_Saved_DG.Location = New System.Drawing.Point(208, 265)
        Me.TM_Saved_DG.Name = "TM_Saved_DG"
        Me.TM_Saved_DG.Size = New System.Drawing.Size(98, 67)
        Me.TM_Saved_DG.TabIndex = 502
        '
        'TM_Close_LB
        '
        Me.TM_Close_LB.BackColor = System.Drawing.Color.White
        Me.TM_Close_LB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TM_Close_LB.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TM_Close_LB.ForeColor = System.Drawing.Color.Red
        Me.TM_Close_LB.Location = New System.Drawing.Point(527, 8)
        Me.TM_Close_LB.Name = "TM_Close_LB"
        Me.TM_Close_LB.Size = New System.Drawing.Size(20, 20)
        Me.TM_Close_LB.TabIndex = 501
        Me.TM_Close_LB.Text = "X"
        Me.TM_Close_LB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TM_Remove_Btn
        '
        Me.TM_Remove_Btn.Location = New System.Drawing.Point(220, 10)
        Me.TM_Remove_Btn.Name = "TM_Remove_Btn"
        Me.TM_Remove_Btn.Size = New System.Drawing.Size(82, 24)
        Me.TM_Remove_Btn.TabIndex = 2
        Me.TM_Remove_Btn.Text = "Remove"
        Me.TM_Remove_Btn.UseVisualStyleBackColor = True
        '
        'TM_Save_Btn
        '
        Me.TM_Save_Btn.Location = New System.Drawing.Point(111, 10)
        Me.TM_Save_Btn.Name = "TM_Save_Btn"
        Me.TM_Save_Btn.Size = New System.Drawing.Size(82, 24)
        Me.TM_Save_Btn.TabIndex = 1
        Me.TM_Save_Btn.Text = "Save"
        Me.TM_Save_Btn.UseVisualStyleBackColor = True
        '
        'GST_Irn_Timer
        '
        Me.GST_Irn_Timer.Interval = 3000
        '
        'ChangeTimer1
        '
        Me.ChangeTimer1.Interval = 2500
        '
        'Other_Reference_GBx
        '
        Me.Other_Reference_GBx.Controls.Add(Me.SO_TabControl)
        Me.Other_Reference_GBx.Controls.Add(Me.PL_From_Date_DTP)
        Me.Other_Reference_GBx.Controls.Add(Me.Label81)
        Me.Other_Reference_GBx.Controls.Add(Me.Close_PL_Btn)
        Me.Other_Reference_GBx.Controls.Add(Me.Move_PL_Btn)
        Me.Other_Reference_GBx.Controls.Add(Me.Show_PL_Btn)
        Me.Other_Reference_GBx.Controls.Add(Me.PL_Panel1)
        Me.Other_Reference_GBx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Other_Reference_GBx.Location = New System.Drawing.Point(41, 241)
        Me.Other_Reference_GBx.Name = "Other_Reference_GBx"
        Me.Other_Reference_GBx.Size = New System.Drawing.Size(903, 433)
        Me.Other_Reference_GBx.TabIndex = 526
        Me.Other_Reference_GBx.TabStop = False
        Me.Other_Reference_GBx.Text = "Pending List"
        Me.Other_Reference_GBx.Visible = False
        '
        'SO_TabControl
        '
        Me.SO_TabControl.Controls.Add(Me.OR_01TabPage)
        Me.SO_TabControl.Controls.Add(Me.OR_02TabPage)
        Me.SO_TabControl.Location = New System.Drawing.Point(5, 36)
        Me.SO_TabControl.Name = "SO_TabControl"
        Me.SO_TabControl.SelectedIndex = 0
        Me.SO_TabControl.Size = New System.Drawing.Size(1417, 556)
        Me.SO_TabControl.TabIndex = 0
        '
        'OR_01TabPage
        '
        Me.OR_01TabPage.Controls.Add(Me.PL_DG)
        Me.OR_01TabPage.Controls.Add(Me.PL_MainDG)
        Me.OR_01TabPage.Location = New System.Drawing.Point(4, 25)
        Me.OR_01TabPage.Name = "OR_01TabPage"
        Me.OR_01TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.OR_01TabPage.Size = New System.Drawing.Size(1409, 527)
        Me.OR_01TabPage.TabIndex = 0
        Me.OR_01TabPage.Text = "Multi Select"
        Me.OR_01TabPage.UseVisualStyleBackColor = True
        '
        'PL_DG
        '
        Me.PL_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PL_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PLD_CVcode, Me.PLD_CVName, Me.PLD_PONo, Me.PLD_PODt, Me.PLD_SONo, Me.PLD_SODt, Me.PLD_VPONo, Me.PLD_VPODt, Me.PLD_OutDCNo, Me.PLD_OutDCDt, Me.PLD_InDCNo, Me.PLD_InDCDt, Me.PLD_ItemCode, Me.PLD_ItemName01, Me.PLD_ItemName02, Me.PLD_ItemName03, Me.PLD_Document, Me.PLD_Common_NoS, Me.PLD_Price, Me.PLD_Qty_Plus, Me.PLD_Oty_Minus, Me.PLD_BalQty, Me.PLD_Cbx})
        Me.PL_DG.Location = New System.Drawing.Point(3, 3)
        Me.PL_DG.Name = "PL_DG"
        Me.PL_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PL_DG.Size = New System.Drawing.Size(1381, 349)
        Me.PL_DG.TabIndex = 0
        '
        'PLD_CVcode
        '
        Me.PLD_CVcode.HeaderText = "CVCode"
        Me.PLD_CVcode.Name = "PLD_CVcode"
        Me.PLD_CVcode.Width = 60
        '
        'PLD_CVName
        '
        Me.PLD_CVName.HeaderText = "CVName"
        Me.PLD_CVName.Name = "PLD_CVName"
        Me.PLD_CVName.Width = 175
        '
        'PLD_PONo
        '
        Me.PLD_PONo.HeaderText = "PO No"
        Me.PLD_PONo.Name = "PLD_PONo"
        Me.PLD_PONo.Width = 60
        '
        'PLD_PODt
        '
        Me.PLD_PODt.HeaderText = "PO Dt"
        Me.PLD_PODt.Name = "PLD_PODt"
        Me.PLD_PODt.Width = 60
        '
        'PLD_SONo
        '
        Me.PLD_SONo.HeaderText = "SO No"
        Me.PLD_SONo.Name = "PLD_SONo"
        Me.PLD_SONo.Width = 60
        '
        'PLD_SODt
        '
        Me.PLD_SODt.HeaderText = "SO Dt"
        Me.PLD_SODt.Name = "PLD_SODt"
        Me.PLD_SODt.Width = 60
        '
        'PLD_VPONo
        '
        Me.PLD_VPONo.HeaderText = "VPO No"
        Me.PLD_VPONo.Name = "PLD_VPONo"
        Me.PLD_VPONo.Width = 60
        '
        'PLD_VPODt
        '
        Me.PLD_VPODt.HeaderText = "VPO Dt"
        Me.PLD_VPODt.Name = "PLD_VPODt"
        Me.PLD_VPODt.Width = 60
        '
        'PLD_OutDCNo
        '
        Me.PLD_OutDCNo.HeaderText = "Out DC No"
        Me.PLD_OutDCNo.Name = "PLD_OutDCNo"
        Me.PLD_OutDCNo.Width = 65
        '
        'PLD_OutDCDt
        '
        Me.PLD_OutDCDt.HeaderText = "Out DC Dt"
        Me.PLD_OutDCDt.Name = "PLD_OutDCDt"
        Me.PLD_OutDCDt.Width = 65
        '
        'PLD_InDCNo
        '
        Me.PLD_InDCNo.HeaderText = "In DC No"
        Me.PLD_InDCNo.Name = "PLD_InDCNo"
        Me.PLD_InDCNo.Width = 60
        '
        'PLD_InDCDt
        '
        Me.PLD_InDCDt.HeaderText = "In DC Dt"
        Me.PLD_InDCDt.Name = "PLD_InDCDt"
        Me.PLD_InDCDt.Width = 60
        '
        'PLD_ItemCode
        '
        Me.PLD_ItemCode.HeaderText = "Item Code"
        Me.PLD_ItemCode.Name = "PLD_ItemCode"
        Me.PLD_ItemCode.Width = 60
        '
        'PLD_ItemName01
        '
        Me.PLD_ItemName01.HeaderText = "Item 01"
        Me.PLD_ItemName01.Name = "PLD_ItemName01"
        Me.PLD_ItemName01.Width = 175
        '
        'PLD_ItemName02
        '
        Me.PLD_ItemName02.HeaderText = "Item 02"
        Me.PLD_ItemName02.Name = "PLD_ItemName02"
        '
        'PLD_ItemName03
        '
        Me.PLD_ItemName03.HeaderText = "Item 03"
        Me.PLD_ItemName03.Name = "PLD_ItemName03"
        '
        'PLD_Document
        '
        Me.PLD_Document.HeaderText = "Document"
        Me.PLD_Document.Name = "PLD_Document"
        Me.PLD_Document.Width = 85
        '
        'PLD_Common_NoS
        '
        Me.PLD_Common_NoS.HeaderText = "Common Nos"
        Me.PLD_Common_NoS.Name = "PLD_Common_NoS"
        Me.PLD_Common_NoS.Visible = False
        '
        'PLD_Price
        '
        Me.PLD_Price.HeaderText = "Price"
        Me.PLD_Price.Name = "PLD_Price"
        Me.PLD_Price.Width = 60
        '
        'PLD_Qty_Plus
        '
        Me.PLD_Qty_Plus.HeaderText = "Qty Plus"
        Me.PLD_Qty_Plus.Name = "PLD_Qty_Plus"
        Me.PLD_Qty_Plus.Width = 50
        '
        'PLD_Oty_Minus
        '
        Me.PLD_Oty_Minus.HeaderText = "Qty Minus"
        Me.PLD_Oty_Minus.Name = "PLD_Oty_Minus"
        Me.PLD_Oty_Minus.Width = 50
        '
        'PLD_BalQty
        '
        Me.PLD_BalQty.HeaderText = "Bal Qty"
        Me.PLD_BalQty.Name = "PLD_BalQty"
        Me.PLD_BalQty.Width = 50
        '
        'PLD_Cbx
        '
        Me.PLD_Cbx.HeaderText = "Select"
        Me.PLD_Cbx.Name = "PLD_Cbx"
        Me.PLD_Cbx.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PLD_Cbx.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PLD_Cbx.Width = 45
        '
        'PL_MainDG
        '
        Me.PL_MainDG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PL_MainDG.Location = New System.Drawing.Point(369, 374)
        Me.PL_MainDG.Name = "PL_MainDG"
        Me.PL_MainDG.Size = New System.Drawing.Size(457, 73)
        Me.PL_MainDG.TabIndex = 1
        '
        'OR_02TabPage
        '
        Me.OR_02TabPage.Controls.Add(Me.PLS_Save_Setting_CB)
        Me.OR_02TabPage.Location = New System.Drawing.Point(4, 25)
        Me.OR_02TabPage.Name = "OR_02TabPage"
        Me.OR_02TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.OR_02TabPage.Size = New System.Drawing.Size(1409, 527)
        Me.OR_02TabPage.TabIndex = 1
        Me.OR_02TabPage.Text = "Setting"
        Me.OR_02TabPage.UseVisualStyleBackColor = True
        '
        'PLS_Save_Setting_CB
        '
        Me.PLS_Save_Setting_CB.Controls.Add(Me.PLS_SaveSetting_Btn)
        Me.PLS_Save_Setting_CB.Controls.Add(Me.PLS_MonthBefore_CoBx)
        Me.PLS_Save_Setting_CB.Controls.Add(Me.Label82)
        Me.PLS_Save_Setting_CB.Controls.Add(Me.Panel1)
        Me.PLS_Save_Setting_CB.Location = New System.Drawing.Point(238, 56)
        Me.PLS_Save_Setting_CB.Name = "PLS_Save_Setting_CB"
        Me.PLS_Save_Setting_CB.Size = New System.Drawing.Size(616, 410)
        Me.PLS_Save_Setting_CB.TabIndex = 0
        Me.PLS_Save_Setting_CB.TabStop = False
        Me.PLS_Save_Setting_CB.Text = "Setting"
        '
        'PLS_SaveSetting_Btn
        '
        Me.PLS_SaveSetting_Btn.Location = New System.Drawing.Point(10, 14)
        Me.PLS_SaveSetting_Btn.Name = "PLS_SaveSetting_Btn"
        Me.PLS_SaveSetting_Btn.Size = New System.Drawing.Size(138, 23)
        Me.PLS_SaveSetting_Btn.TabIndex = 5
        Me.PLS_SaveSetting_Btn.Text = "Save Setting"
        Me.PLS_SaveSetting_Btn.UseVisualStyleBackColor = True
        '
        'PLS_MonthBefore_CoBx
        '
        Me.PLS_MonthBefore_CoBx.FormattingEnabled = True
        Me.PLS_MonthBefore_CoBx.Items.AddRange(New Object() {"6", "8", "10", "4", "2", "3", "5", "7"})
        Me.PLS_MonthBefore_CoBx.Location = New System.Drawing.Point(142, 54)
        Me.PLS_MonthBefore_CoBx.Name = "PLS_MonthBefore_CoBx"
        Me.PLS_MonthBefore_CoBx.Size = New System.Drawing.Size(56, 24)
        Me.PLS_MonthBefore_CoBx.TabIndex = 4
        Me.PLS_MonthBefore_CoBx.Text = "4"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(14, 56)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(152, 16)
        Me.Label82.TabIndex = 3
        Me.Label82.Text = "Date From Month Before"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CheckBox5)
        Me.Panel1.Controls.Add(Me.CheckBox6)
        Me.Panel1.Controls.Add(Me.CheckBox3)
        Me.Panel1.Controls.Add(Me.CheckBox4)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.PLS_Item03_V_ChBx)
        Me.Panel1.Controls.Add(Me.PLS_Item02_V_ChBx)
        Me.Panel1.Controls.Add(Me.PLS_POV_Cbx)
        Me.Panel1.Controls.Add(Me.PLS_InDC_Cbx)
        Me.Panel1.Controls.Add(Me.PL_SOutDC_Cbx)
        Me.Panel1.Controls.Add(Me.PLS_POC_Cbx)
        Me.Panel1.Location = New System.Drawing.Point(17, 95)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(419, 251)
        Me.Panel1.TabIndex = 2
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Location = New System.Drawing.Point(234, 136)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(112, 20)
        Me.CheckBox5.TabIndex = 11
        Me.CheckBox5.Text = "Item 03 Visible"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Location = New System.Drawing.Point(234, 109)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(112, 20)
        Me.CheckBox6.TabIndex = 10
        Me.CheckBox6.Text = "Item 02 Visible"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Location = New System.Drawing.Point(234, 88)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(112, 20)
        Me.CheckBox3.TabIndex = 9
        Me.CheckBox3.Text = "Item 03 Visible"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Location = New System.Drawing.Point(234, 61)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(112, 20)
        Me.CheckBox4.TabIndex = 8
        Me.CheckBox4.Text = "Item 02 Visible"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(234, 31)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(112, 20)
        Me.CheckBox1.TabIndex = 7
        Me.CheckBox1.Text = "Item 03 Visible"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Location = New System.Drawing.Point(234, 4)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(112, 20)
        Me.CheckBox2.TabIndex = 6
        Me.CheckBox2.Text = "Item 02 Visible"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'PLS_Item03_V_ChBx
        '
        Me.PLS_Item03_V_ChBx.AutoSize = True
        Me.PLS_Item03_V_ChBx.Checked = True
        Me.PLS_Item03_V_ChBx.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PLS_Item03_V_ChBx.Location = New System.Drawing.Point(20, 133)
        Me.PLS_Item03_V_ChBx.Name = "PLS_Item03_V_ChBx"
        Me.PLS_Item03_V_ChBx.Size = New System.Drawing.Size(112, 20)
        Me.PLS_Item03_V_ChBx.TabIndex = 5
        Me.PLS_Item03_V_ChBx.Text = "Item 03 Visible"
        Me.PLS_Item03_V_ChBx.UseVisualStyleBackColor = True
        '
        'PLS_Item02_V_ChBx
        '
        Me.PLS_Item02_V_ChBx.AutoSize = True
        Me.PLS_Item02_V_ChBx.Checked = True
        Me.PLS_Item02_V_ChBx.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PLS_Item02_V_ChBx.Location = New System.Drawing.Point(20, 106)
        Me.PLS_Item02_V_ChBx.Name = "PLS_Item02_V_ChBx"
        Me.PLS_Item02_V_ChBx.Size = New System.Drawing.Size(112, 20)
        Me.PLS_Item02_V_ChBx.TabIndex = 4
        Me.PLS_Item02_V_ChBx.Text = "Item 02 Visible"
        Me.PLS_Item02_V_ChBx.UseVisualStyleBackColor = True
        '
        'PLS_POV_Cbx
        '
        Me.PLS_POV_Cbx.AutoSize = True
        Me.PLS_POV_Cbx.Checked = True
        Me.PLS_POV_Cbx.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PLS_POV_Cbx.Location = New System.Drawing.Point(20, 27)
        Me.PLS_POV_Cbx.Name = "PLS_POV_Cbx"
        Me.PLS_POV_Cbx.Size = New System.Drawing.Size(106, 20)
        Me.PLS_POV_Cbx.TabIndex = 3
        Me.PLS_POV_Cbx.Text = "PO to Vendor"
        Me.PLS_POV_Cbx.UseVisualStyleBackColor = True
        '
        'PLS_InDC_Cbx
        '
        Me.PLS_InDC_Cbx.AutoSize = True
        Me.PLS_InDC_Cbx.Checked = True
        Me.PLS_InDC_Cbx.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PLS_InDC_Cbx.Location = New System.Drawing.Point(21, 80)
        Me.PLS_InDC_Cbx.Name = "PLS_InDC_Cbx"
        Me.PLS_InDC_Cbx.Size = New System.Drawing.Size(58, 20)
        Me.PLS_InDC_Cbx.TabIndex = 2
        Me.PLS_InDC_Cbx.Text = "In DC"
        Me.PLS_InDC_Cbx.UseVisualStyleBackColor = True
        '
        'PL_SOutDC_Cbx
        '
        Me.PL_SOutDC_Cbx.AutoSize = True
        Me.PL_SOutDC_Cbx.Checked = True
        Me.PL_SOutDC_Cbx.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PL_SOutDC_Cbx.Location = New System.Drawing.Point(21, 53)
        Me.PL_SOutDC_Cbx.Name = "PL_SOutDC_Cbx"
        Me.PL_SOutDC_Cbx.Size = New System.Drawing.Size(68, 20)
        Me.PL_SOutDC_Cbx.TabIndex = 1
        Me.PL_SOutDC_Cbx.Text = "Out DC"
        Me.PL_SOutDC_Cbx.UseVisualStyleBackColor = True
        '
        'PLS_POC_Cbx
        '
        Me.PLS_POC_Cbx.AutoSize = True
        Me.PLS_POC_Cbx.Checked = True
        Me.PLS_POC_Cbx.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PLS_POC_Cbx.Location = New System.Drawing.Point(21, 4)
        Me.PLS_POC_Cbx.Name = "PLS_POC_Cbx"
        Me.PLS_POC_Cbx.Size = New System.Drawing.Size(139, 20)
        Me.PLS_POC_Cbx.TabIndex = 0
        Me.PLS_POC_Cbx.Text = "PO From Customer"
        Me.PLS_POC_Cbx.UseVisualStyleBackColor = True
        '
        'PL_From_Date_DTP
        '
        Me.PL_From_Date_DTP.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.PL_From_Date_DTP.Location = New System.Drawing.Point(69, 13)
        Me.PL_From_Date_DTP.Name = "PL_From_Date_DTP"
        Me.PL_From_Date_DTP.Size = New System.Drawing.Size(111, 22)
        Me.PL_From_Date_DTP.TabIndex = 1
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(9, 17)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(70, 16)
        Me.Label81.TabIndex = 0
        Me.Label81.Text = "From Date"
        '
        'Close_PL_Btn
        '
        Me.Close_PL_Btn.Location = New System.Drawing.Point(767, 13)
        Me.Close_PL_Btn.Name = "Close_PL_Btn"
        Me.Close_PL_Btn.Size = New System.Drawing.Size(75, 23)
        Me.Close_PL_Btn.TabIndex = 4
        Me.Close_PL_Btn.Text = "Close"
        Me.Close_PL_Btn.UseVisualStyleBackColor = True
        '
        'Move_PL_Btn
        '
        Me.Move_PL_Btn.Location = New System.Drawing.Point(848, 13)
        Me.Move_PL_Btn.Name = "Move_PL_Btn"
        Me.Move_PL_Btn.Size = New System.Drawing.Size(101, 23)
        Me.Move_PL_Btn.TabIndex = 3
        Me.Move_PL_Btn.Text = "Move Selected"
        Me.Move_PL_Btn.UseVisualStyleBackColor = True
        '
        'Show_PL_Btn
        '
        Me.Show_PL_Btn.Location = New System.Drawing.Point(199, 13)
        Me.Show_PL_Btn.Name = "Show_PL_Btn"
        Me.Show_PL_Btn.Size = New System.Drawing.Size(75, 23)
        Me.Show_PL_Btn.TabIndex = 2
        Me.Show_PL_Btn.Text = "Show"
        Me.Show_PL_Btn.UseVisualStyleBackColor = True
        '
        'PL_Panel1
        '
        Me.PL_Panel1.Controls.Add(Me.PL_POV_Cbx)
        Me.PL_Panel1.Controls.Add(Me.PL_InDC_Cbx)
        Me.PL_Panel1.Controls.Add(Me.PL_OutDC_Cbx)
        Me.PL_Panel1.Controls.Add(Me.PL_POC_Cbx)
        Me.PL_Panel1.Location = New System.Drawing.Point(280, 10)
        Me.PL_Panel1.Name = "PL_Panel1"
        Me.PL_Panel1.Size = New System.Drawing.Size(469, 27)
        Me.PL_Panel1.TabIndex = 1
        '
        'PL_POV_Cbx
        '
        Me.PL_POV_Cbx.AutoSize = True
        Me.PL_POV_Cbx.Location = New System.Drawing.Point(162, 4)
        Me.PL_POV_Cbx.Name = "PL_POV_Cbx"
        Me.PL_POV_Cbx.Size = New System.Drawing.Size(106, 20)
        Me.PL_POV_Cbx.TabIndex = 3
        Me.PL_POV_Cbx.Text = "PO to Vendor"
        Me.PL_POV_Cbx.UseVisualStyleBackColor = True
        '
        'PL_InDC_Cbx
        '
        Me.PL_InDC_Cbx.AutoSize = True
        Me.PL_InDC_Cbx.Location = New System.Drawing.Point(290, 5)
        Me.PL_InDC_Cbx.Name = "PL_InDC_Cbx"
        Me.PL_InDC_Cbx.Size = New System.Drawing.Size(58, 20)
        Me.PL_InDC_Cbx.TabIndex = 2
        Me.PL_InDC_Cbx.Text = "In DC"
        Me.PL_InDC_Cbx.UseVisualStyleBackColor = True
        '
        'PL_OutDC_Cbx
        '
        Me.PL_OutDC_Cbx.AutoSize = True
        Me.PL_OutDC_Cbx.Location = New System.Drawing.Point(381, 5)
        Me.PL_OutDC_Cbx.Name = "PL_OutDC_Cbx"
        Me.PL_OutDC_Cbx.Size = New System.Drawing.Size(68, 20)
        Me.PL_OutDC_Cbx.TabIndex = 1
        Me.PL_OutDC_Cbx.Text = "Out DC"
        Me.PL_OutDC_Cbx.UseVisualStyleBackColor = True
        '
        'PL_POC_Cbx
        '
        Me.PL_POC_Cbx.AutoSize = True
        Me.PL_POC_Cbx.Location = New System.Drawing.Point(21, 4)
        Me.PL_POC_Cbx.Name = "PL_POC_Cbx"
        Me.PL_POC_Cbx.Size = New System.Drawing.Size(139, 20)
        Me.PL_POC_Cbx.TabIndex = 0
        Me.PL_POC_Cbx.Text = "PO From Customer"
        Me.PL_POC_Cbx.UseVisualStyleBackColor = True
        '
        'Drill_Timer
        '
        Me.Drill_Timer.Interval = 1000
        '
        'MainReport_ContextMenuStrip
        '
        Me.MainReport_ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Main_Reprt_ToolStripMenuItem, Me.ProductReportToolStripMenuItem})
        Me.MainReport_ContextMenuStrip.Name = "ContextMenuStrip1"
        Me.MainReport_ContextMenuStrip.Size = New System.Drawing.Size(155, 48)
        Me.MainReport_ContextMenuStrip.Text = " Report"
        '
        'Main_Reprt_ToolStripMenuItem
        '
        Me.Main_Reprt_ToolStripMenuItem.Name = "Main_Reprt_ToolStripMenuItem"
        Me.Main_Reprt_ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.Main_Reprt_ToolStripMenuItem.Text = "Main Report"
        '
        'ProductReportToolStripMenuItem
        '
        Me.ProductReportToolStripMenuItem.Name = "ProductReportToolStripMenuItem"
        Me.ProductReportToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.ProductReportToolStripMenuItem.Text = "Product Report"
        '
        'GoTo_Button
        '
        Me.GoTo_Button.BackColor = System.Drawing.Color.White
        Me.GoTo_Button.Font = New System.Drawing.Font("Britannic Bold", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GoTo_Button.ForeColor = System.Drawing.Color.SaddleBrown
        Me.GoTo_Button.Location = New System.Drawing.Point(676, 12)
        Me.GoTo_Button.Name = "GoTo_Button"
        Me.GoTo_Button.Size = New System.Drawing.Size(50, 50)
        Me.GoTo_Button.TabIndex = 528
        Me.GoTo_Button.Text = "Go To =>"
        Me.GoTo_Button.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GoTo_Button.UseVisualStyleBackColor = False
        '
        'ProductVsCustomer_GB
        '
        Me.ProductVsCustomer_GB.Controls.Add(Me.Close_Pv_Btn)
        Me.ProductVsCustomer_GB.Controls.Add(Me.PV_Panel)
        Me.ProductVsCustomer_GB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductVsCustomer_GB.Location = New System.Drawing.Point(65, 95)
        Me.ProductVsCustomer_GB.Name = "ProductVsCustomer_GB"
        Me.ProductVsCustomer_GB.Size = New System.Drawing.Size(162, 117)
        Me.ProductVsCustomer_GB.TabIndex = 529
        Me.ProductVsCustomer_GB.TabStop = False
        Me.ProductVsCustomer_GB.Text = "        Product Vs Customer"
        Me.ProductVsCustomer_GB.Visible = False
        '
        'Close_Pv_Btn
        '
        Me.Close_Pv_Btn.BackColor = System.Drawing.Color.Red
        Me.Close_Pv_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Close_Pv_Btn.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Close_Pv_Btn.ForeColor = System.Drawing.Color.White
        Me.Close_Pv_Btn.Location = New System.Drawing.Point(4, 1)
        Me.Close_Pv_Btn.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Close_Pv_Btn.Name = "Close_Pv_Btn"
        Me.Close_Pv_Btn.Size = New System.Drawing.Size(25, 25)
        Me.Close_Pv_Btn.TabIndex = 416
        Me.Close_Pv_Btn.TabStop = False
        Me.Close_Pv_Btn.Text = "X"
        Me.Close_Pv_Btn.UseVisualStyleBackColor = False
        '
        'PV_Panel
        '
        Me.PV_Panel.Controls.Add(Me.Label53)
        Me.PV_Panel.Controls.Add(Me.Set_Outward_CheckedListBox)
        Me.PV_Panel.Controls.Add(Me.PRSetting_Name_CB)
        Me.PV_Panel.Controls.Add(Me.Set_Inward_CheckedListBox)
        Me.PV_Panel.Controls.Add(Me.ListboxM)
        Me.PV_Panel.Controls.Add(Me.Pvc_DG)
        Me.PV_Panel.Location = New System.Drawing.Point(6, 27)
        Me.PV_Panel.Name = "PV_Panel"
        Me.PV_Panel.Size = New System.Drawing.Size(952, 430)
        Me.PV_Panel.TabIndex = 530
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(265, 207)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(48, 16)
        Me.Label53.TabIndex = 415
        Me.Label53.Tag = "0"
        Me.Label53.Text = "Report"
        Me.Label53.Visible = False
        '
        'Set_Outward_CheckedListBox
        '
        Me.Set_Outward_CheckedListBox.FormattingEnabled = True
        Me.Set_Outward_CheckedListBox.Location = New System.Drawing.Point(352, 215)
        Me.Set_Outward_CheckedListBox.Name = "Set_Outward_CheckedListBox"
        Me.Set_Outward_CheckedListBox.Size = New System.Drawing.Size(234, 191)
        Me.Set_Outward_CheckedListBox.TabIndex = 413
        Me.Set_Outward_CheckedListBox.Visible = False
        '
        'PRSetting_Name_CB
        '
        Me.PRSetting_Name_CB.Enabled = False
        Me.PRSetting_Name_CB.FormattingEnabled = True
        Me.PRSetting_Name_CB.Items.AddRange(New Object() {"Dated", "Otdate_1", "Otdate_2", "Otdate_3", "Otdate_4", "Otdate_5"})
        Me.PRSetting_Name_CB.Location = New System.Drawing.Point(317, 203)
        Me.PRSetting_Name_CB.MaxLength = 40
        Me.PRSetting_Name_CB.Name = "PRSetting_Name_CB"
        Me.PRSetting_Name_CB.Size = New System.Drawing.Size(377, 24)
        Me.PRSetting_Name_CB.TabIndex = 414
        Me.PRSetting_Name_CB.Text = "Customer Inward and Outward"
        Me.PRSetting_Name_CB.Visible = False
        '
        'Set_Inward_CheckedListBox
        '
        Me.Set_Inward_CheckedListBox.FormattingEnabled = True
        Me.Set_Inward_CheckedListBox.Location = New System.Drawing.Point(128, 215)
        Me.Set_Inward_CheckedListBox.Name = "Set_Inward_CheckedListBox"
        Me.Set_Inward_CheckedListBox.Size = New System.Drawing.Size(205, 191)
        Me.Set_Inward_CheckedListBox.TabIndex = 412
        Me.Set_Inward_CheckedListBox.ThreeDCheckBoxes = True
        Me.Set_Inward_CheckedListBox.Visible = False
        '
        'ListboxM
        '
        Me.ListboxM.FormattingEnabled = True
        Me.ListboxM.ItemHeight = 16
        Me.ListboxM.Location = New System.Drawing.Point(713, 182)
        Me.ListboxM.Name = "ListboxM"
        Me.ListboxM.Size = New System.Drawing.Size(120, 84)
        Me.ListboxM.TabIndex = 1
        Me.ListboxM.Visible = False
        '
        'Pvc_DG
        '
        Me.Pvc_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Pvc_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.pv_priority, Me.pv_product_code, Me.pv_Description, Me.pv_description2, Me.pv_mmyyyy, Me.pv_stockcontrol, Me.pv_stockcontrolNo, Me.pv_opening, Me.pv_inward, Me.pv_outward, Me.pv_closing, Me.pv_view})
        Me.Pvc_DG.Location = New System.Drawing.Point(5, 13)
        Me.Pvc_DG.Name = "Pvc_DG"
        Me.Pvc_DG.ReadOnly = True
        Me.Pvc_DG.Size = New System.Drawing.Size(930, 190)
        Me.Pvc_DG.TabIndex = 0
        '
        'pv_priority
        '
        Me.pv_priority.HeaderText = "Priority"
        Me.pv_priority.Name = "pv_priority"
        Me.pv_priority.ReadOnly = True
        Me.pv_priority.Width = 70
        '
        'pv_product_code
        '
        Me.pv_product_code.HeaderText = "Code"
        Me.pv_product_code.Name = "pv_product_code"
        Me.pv_product_code.ReadOnly = True
        '
        'pv_Description
        '
        Me.pv_Description.HeaderText = "Description"
        Me.pv_Description.Name = "pv_Description"
        Me.pv_Description.ReadOnly = True
        Me.pv_Description.Width = 200
        '
        'pv_description2
        '
        Me.pv_description2.HeaderText = "Descrition 2"
        Me.pv_description2.Name = "pv_description2"
        Me.pv_description2.ReadOnly = True
        Me.pv_description2.Width = 200
        '
        'pv_mmyyyy
        '
        Me.pv_mmyyyy.HeaderText = "Month Year"
        Me.pv_mmyyyy.Name = "pv_mmyyyy"
        Me.pv_mmyyyy.ReadOnly = True
        '
        'pv_stockcontrol
        '
        Me.pv_stockcontrol.HeaderText = "Stock Control"
        Me.pv_stockcontrol.Name = "pv_stockcontrol"
        Me.pv_stockcontrol.ReadOnly = True
        Me.pv_stockcontrol.Width = 80
        '
        'pv_stockcontrolNo
        '
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.pv_stockcontrolNo.DefaultCellStyle = DataGridViewCellStyle83
        Me.pv_stockcontrolNo.HeaderText = "Month Cutoff  Qty"
        Me.pv_stockcontrolNo.Name = "pv_stockcontrolNo"
        Me.pv_stockcontrolNo.ReadOnly = True
        Me.pv_stockcontrolNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.pv_stockcontrolNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'pv_opening
        '
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.pv_opening.DefaultCellStyle = DataGridViewCellStyle84
        Me.pv_opening.HeaderText = "Opening"
        Me.pv_opening.Name = "pv_opening"
        Me.pv_opening.ReadOnly = True
        '
        'pv_inward
        '
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.pv_inward.DefaultCellStyle = DataGridViewCellStyle85
        Me.pv_inward.HeaderText = "Inward"
        Me.pv_inward.Name = "pv_inward"
        Me.pv_inward.ReadOnly = True
        '
        'pv_outward
        '
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.pv_outward.DefaultCellStyle = DataGridViewCellStyle86
        Me.pv_outward.HeaderText = "Out ward"
        Me.pv_outward.Name = "pv_outward"
        Me.pv_outward.ReadOnly = True
        '
        'pv_closing
        '
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.pv_closing.DefaultCellStyle = DataGridViewCellStyle87
        Me.pv_closing.HeaderText = "Closing"
        Me.pv_closing.Name = "pv_closing"
        Me.pv_closing.ReadOnly = True
        '
        'pv_view
        '
        Me.pv_view.HeaderText = "View "
        Me.pv_view.Name = "pv_view"
        Me.pv_view.ReadOnly = True
        Me.pv_view.Text = "Show"
        Me.pv_view.UseColumnTextForButtonValue = True
        Me.pv_view.Visible = False
        '
        'Previous_Line_Data_DG
        '
        Me.Previous_Line_Data_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Previous_Line_Data_DG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Previous_Line_Data_DG.Location = New System.Drawing.Point(3, 16)
        Me.Previous_Line_Data_DG.Name = "Previous_Line_Data_DG"
        Me.Previous_Line_Data_DG.ReadOnly = True
        Me.Previous_Line_Data_DG.RowHeadersVisible = False
        Me.Previous_Line_Data_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Previous_Line_Data_DG.Size = New System.Drawing.Size(205, 62)
        Me.Previous_Line_Data_DG.TabIndex = 530
        '
        'Previous_Line_Data_Group
        '
        Me.Previous_Line_Data_Group.Controls.Add(Me.Previous_Line_FieldData_List)
        Me.Previous_Line_Data_Group.Controls.Add(Me.Previous_Line_Data_DG)
        Me.Previous_Line_Data_Group.Location = New System.Drawing.Point(160, 8)
        Me.Previous_Line_Data_Group.Name = "Previous_Line_Data_Group"
        Me.Previous_Line_Data_Group.Size = New System.Drawing.Size(211, 81)
        Me.Previous_Line_Data_Group.TabIndex = 531
        Me.Previous_Line_Data_Group.TabStop = False
        Me.Previous_Line_Data_Group.Text = "X - Previous_Line_Data_DG"
        '
        'Previous_Line_FieldData_List
        '
        Me.Previous_Line_FieldData_List.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Previous_Line_FieldData_List.Font = New System.Drawing.Font("Britannic Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Previous_Line_FieldData_List.ForeColor = System.Drawing.Color.Black
        Me.Previous_Line_FieldData_List.FormattingEnabled = True
        Me.Previous_Line_FieldData_List.ItemHeight = 15
        Me.Previous_Line_FieldData_List.Items.AddRange(New Object() {"ItemNameLocalLanguage", "ItemNameLocalLangEng", "ItemName02", "ItemName03", "AddColumn1", "AddColumn2", "AddColumn3", "AddColumn4", "RackNo", "Brand", "Product", "Category", "Color", "Size", "Style", "Model", "Field1", "Field2", "Field3"})
        Me.Previous_Line_FieldData_List.Location = New System.Drawing.Point(26, 31)
        Me.Previous_Line_FieldData_List.Name = "Previous_Line_FieldData_List"
        Me.Previous_Line_FieldData_List.Size = New System.Drawing.Size(152, 19)
        Me.Previous_Line_FieldData_List.TabIndex = 531
        Me.Previous_Line_FieldData_List.Visible = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(3, 124)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(103, 16)
        Me.Label91.TabIndex = 503
        Me.Label91.Text = "cancel_remarks"
        '
        'irnEwcancel_Label
        '
        Me.irnEwcancel_Label.AutoSize = True
        Me.irnEwcancel_Label.BackColor = System.Drawing.Color.Red
        Me.irnEwcancel_Label.ForeColor = System.Drawing.Color.White
        Me.irnEwcancel_Label.Location = New System.Drawing.Point(10, 285)
        Me.irnEwcancel_Label.Name = "irnEwcancel_Label"
        Me.irnEwcancel_Label.Size = New System.Drawing.Size(155, 16)
        Me.irnEwcancel_Label.TabIndex = 503
        Me.irnEwcancel_Label.Text = "IRN E Way Bill Canceled"
        '
        'Irn_EwayBill_Cancel
        '
        Me.Irn_EwayBill_Cancel.AcceptsReturn = True
        Me.Irn_EwayBill_Cancel.BackColor = System.Drawing.Color.Red
        Me.Irn_EwayBill_Cancel.ForeColor = System.Drawing.Color.White
        Me.Irn_EwayBill_Cancel.Location = New System.Drawing.Point(173, 283)
        Me.Irn_EwayBill_Cancel.Name = "Irn_EwayBill_Cancel"
        Me.Irn_EwayBill_Cancel.Size = New System.Drawing.Size(161, 22)
        Me.Irn_EwayBill_Cancel.TabIndex = 502
        Me.ToolTip_ALL.SetToolTip(Me.Irn_EwayBill_Cancel, "Vehicle number of the transport vehicle.")
        '
        'AppLocation_Cbx
        '
        Me.AppLocation_Cbx.AutoSize = True
        Me.AppLocation_Cbx.Checked = True
        Me.AppLocation_Cbx.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AppLocation_Cbx.Location = New System.Drawing.Point(942, 14)
        Me.AppLocation_Cbx.Name = "AppLocation_Cbx"
        Me.AppLocation_Cbx.Size = New System.Drawing.Size(126, 20)
        Me.AppLocation_Cbx.TabIndex = 533
        Me.AppLocation_Cbx.Text = "Save in App Location"
        Me.ToolTip_ALL.SetToolTip(Me.AppLocation_Cbx, "Save All as Texttile with Client Name")
        Me.AppLocation_Cbx.UseVisualStyleBackColor = True
        '
        'eInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1604, 871)
        Me.Controls.Add(Me.Setting_TabControl)
        Me.Controls.Add(Me.EwayInvoice_Panel)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Previous_Line_Data_Group)
        Me.Controls.Add(Me.Other_Reference_GBx)
        Me.Controls.Add(Me.CustListGroupBox2)
        Me.Controls.Add(Me.ProductGroupBox2)
        Me.Controls.Add(Me.Temp3_DateTimePicker)
        Me.Controls.Add(Me.GoTo_Button)
        Me.Controls.Add(Me.PrintView_Panel)
        Me.Controls.Add(Me.TM_GroupBox)
        Me.Controls.Add(Me.Goto_ListBox)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Item_Details_ShowDG)
        Me.Controls.Add(Me.While_DataGrid)
        Me.Controls.Add(Me.Stock_ViewGroupBox1)
        Me.Controls.Add(Me.ProductVsCustomer_GB)
        Me.KeyPreview = True
        Me.Name = "eInvoice"
        Me.Text = "Form2"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PPInvGroupBox.ResumeLayout(False)
        Me.PPInvGroupBox.PerformLayout()
        CType(Me.TrnPrefixPostDG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PTRT_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PrintText_GroupBox.ResumeLayout(False)
        Me.PrintText_GroupBox.PerformLayout()
        CType(Me.PPSHOW_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.De_BackGroundColorChg.ResumeLayout(False)
        Me.De_BackGroundColorChg.PerformLayout()
        Me.Setting_Add01_TabPage.ResumeLayout(False)
        Me.CustomerSave_GroupBox.ResumeLayout(False)
        Me.CustomerSave_GroupBox.PerformLayout()
        CType(Me.Cust_Value_DataGridView_Org, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Setting_GroupBox1.ResumeLayout(False)
        Me.Setting_GroupBox1.PerformLayout()
        CType(Me.Setting_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cust_Value_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VCSettingDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HelpDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Setting_Add02_TabPage.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.CB_Show_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CB_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TaxTabPage.ResumeLayout(False)
        Me.TaxTabPage.PerformLayout()
        Me.OtherPrint_Group.ResumeLayout(False)
        Me.OtherPrint_Group.PerformLayout()
        CType(Me.Transaction_Item_Get_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Transaction_Main_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Transaction_Main_Get_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConTotalGroupBox8.ResumeLayout(False)
        CType(Me.GST_Tax_Consol_DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OtherMainSetting_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.De_PrintDocumentGroupBox1.ResumeLayout(False)
        Me.De_PrintDocumentGroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GrP_TCS_Setting.ResumeLayout(False)
        Me.GrP_TCS_Setting.PerformLayout()
        Me.Select_GroupBox1.ResumeLayout(False)
        Me.Select_GroupBox1.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.Lan_MaGroupBox11.ResumeLayout(False)
        Me.Lan_MaGroupBox11.PerformLayout()
        Me.Print_TabPage3.ResumeLayout(False)
        CType(Me.De_Pr_VC_DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item_Details_ShowDG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.While_DataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.De_Stock_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Stock_ViewGroupBox1.ResumeLayout(False)
        CType(Me.PrintSetup_DataGridView_Show, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintSetupFormat_DataGridView_Show, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PrintSetup_GroupBox.ResumeLayout(False)
        Me.PrintSetup_GroupBox.PerformLayout()
        Me.Print_TabControl.ResumeLayout(False)
        Me.Print_TabPage1.ResumeLayout(False)
        CType(Me.De_PrintSetup_Main_DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Print_TabPage2.ResumeLayout(False)
        CType(Me.De_Itm_Pr_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.De_Main_BEnd_SettingDG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DemmGroupBox2.ResumeLayout(False)
        Me.DemmGroupBox2.PerformLayout()
        CType(Me.De_Main_BEnd_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JOBMaster_Tab.ResumeLayout(False)
        Me.JobPrint_Tab.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.Ship_Panel1.ResumeLayout(False)
        Me.Ship_Panel1.PerformLayout()
        Me.TabControl_Name.ResumeLayout(False)
        Me.TabControl_Customer.ResumeLayout(False)
        Me.DE_VC_TabControl2.ResumeLayout(False)
        Me.SODC_TabControl.ResumeLayout(False)
        Me.SODC_TabControl.PerformLayout()
        CType(Me.GST_QrCode_Picture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.De_MainGroupBox2.ResumeLayout(False)
        Me.De_MainGroupBox2.PerformLayout()
        CType(Me.De_Main_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tran_Ref_Help_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage18.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Export_Details_GroupBox.ResumeLayout(False)
        Me.Export_Details_GroupBox.PerformLayout()
        Me.DM_Panel1.ResumeLayout(False)
        Me.DM_Panel1.PerformLayout()
        Me.TabPage_CV_Add1.ResumeLayout(False)
        Me.TabPage_CV_Add1.PerformLayout()
        Me.Item_TabControl.ResumeLayout(False)
        Me.Item_Main_TabPage.ResumeLayout(False)
        Me.De_Item_Main_Generator_Panel.ResumeLayout(False)
        Me.De_Item_Main_Generator_Panel.PerformLayout()
        Me.Prev_Inv_List_GroupBox1.ResumeLayout(False)
        CType(Me.Previous_Inv_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CBListBox_Panel.ResumeLayout(False)
        Me.CBListBox_Panel.PerformLayout()
        CType(Me.De_Item_Main_Generator_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeadCenter_Panel.ResumeLayout(False)
        Me.HeadCenter_Panel.PerformLayout()
        Me.Head_NO_Panel.ResumeLayout(False)
        Me.Head_NO_Panel.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.MenuGroupBox.ResumeLayout(False)
        Me.PrintPage_OuterView.ResumeLayout(False)
        Me.PrintPage_OuterView.PerformLayout()
        Me.MultiPrint_GroupBox11.ResumeLayout(False)
        Me.MultiPrint_GroupBox11.PerformLayout()
        Me.Total_TabControl.ResumeLayout(False)
        Me.Total_TabPage_Total.ResumeLayout(False)
        CType(Me.Total_Main_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Total_TabPage_Other.ResumeLayout(False)
        Me.Total_TabPage_Other.PerformLayout()
        Me.De_SplitTax_GroupBox2.ResumeLayout(False)
        CType(Me.De_SplitTax__DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MFooter_Panel.ResumeLayout(False)
        CType(Me.De_Total_DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoginPanel1.ResumeLayout(False)
        Me.LoginPanel1.PerformLayout()
        Me.Total_Help_GroupBox.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.De_MasterItem_Setup_Saved_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OtherMainPage.ResumeLayout(False)
        Me.Setting_TabControl2.ResumeLayout(False)
        Me.Setting_Main_TabPage.ResumeLayout(False)
        Me.Setting_Main_TabPage.PerformLayout()
        CType(Me.All_Set_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Main_02_Tabpage.ResumeLayout(False)
        Me.Main_Inner_Tabpage.ResumeLayout(False)
        Me.MAIN_01_PANEL.ResumeLayout(False)
        Me.MAIN_01_PANEL.PerformLayout()
        Me.Other_GroupBox1.ResumeLayout(False)
        Me.Other_GroupBox1.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.CurrencyAPI.ResumeLayout(False)
        Me.CurrencyAPI.PerformLayout()
        Me.Setting_Tax_GroupBox.ResumeLayout(False)
        Me.Setting_Tax_GroupBox.PerformLayout()
        Me.AutosetPanel1.ResumeLayout(False)
        Me.AutosetPanel1.PerformLayout()
        Me.Total_Help_TabPage.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.De_StockNoDisplay_GB.ResumeLayout(False)
        Me.De_StockNoDisplay_GB.PerformLayout()
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage19.PerformLayout()
        Me.B2C_QR_Details.ResumeLayout(False)
        CType(Me.QrCode_B2cs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_GST_Inv.ResumeLayout(False)
        Me.Panel_GST_Inv.PerformLayout()
        Me.Setting_Tax_TabPage.ResumeLayout(False)
        Me.Setting_Tax_TabPage.PerformLayout()
        Me.TaxcSettingGroupBox2.ResumeLayout(False)
        Me.TaxcSettingGroupBox2.PerformLayout()
        CType(Me.TempDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTU_ALL_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasterTaxDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxSettingDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustListGroupBox2.ResumeLayout(False)
        CType(Me.HelpCVDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cust_DataGridView_Main, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cust_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProductGroupBox2.ResumeLayout(False)
        Me.ProductGroupBox2.PerformLayout()
        CType(Me.De_ProductDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Setting_TabControl.ResumeLayout(False)
        Me.ProductPage.ResumeLayout(False)
        Me.DeItem_Set_Panel3.ResumeLayout(False)
        Me.DeItem_Set_Panel3.PerformLayout()
        CType(Me.De_Item_Setting_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.De_Item_Setting_Show_BackDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.De_Item_Setting_BackDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MasterItemPage.ResumeLayout(False)
        Me.MasterProductPanel1.ResumeLayout(False)
        Me.MasterProductPanel1.PerformLayout()
        CType(Me.De_MasterItem_Setup_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bottom_Total_TabPage_.ResumeLayout(False)
        Me.DeTotal_SetupPanel1.ResumeLayout(False)
        Me.DeTotal_SetupPanel1.PerformLayout()
        CType(Me.DeTotal_SetupDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeTotal_SetupShowDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DSC_TabPage.ResumeLayout(False)
        Me.DSC_TabPage.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage21.PerformLayout()
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage22.PerformLayout()
        Me.SetPanel1.ResumeLayout(False)
        Me.SetPanel1.PerformLayout()
        CType(Me.DSC_Setting_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.PrintView_Panel.ResumeLayout(False)
        Me.Other_Details_TabControl.ResumeLayout(False)
        Me.TabPage20.ResumeLayout(False)
        Me.EWayBILL_TabControl.ResumeLayout(False)
        Me.TabPage52.ResumeLayout(False)
        Me.Einv_Irn_Group.ResumeLayout(False)
        Me.Einv_Irn_Group.PerformLayout()
        Me.EEEPanel3.ResumeLayout(False)
        Me.EEEPanel3.PerformLayout()
        Me.HHPanel.ResumeLayout(False)
        Me.HHPanel.PerformLayout()
        Me.Cancel_Panel.ResumeLayout(False)
        Me.Cancel_Panel.PerformLayout()
        Me.TabPage53.ResumeLayout(False)
        Me.Ewb_Inv_Group.ResumeLayout(False)
        Me.Ewb_Inv_Group.PerformLayout()
        Me.TabPage54.ResumeLayout(False)
        Me.TabPage54.PerformLayout()
        Me.Transaction_TabPage.ResumeLayout(False)
        Me.Buyer_Details_GroupBox.ResumeLayout(False)
        Me.Buyer_Details_GroupBox.PerformLayout()
        Me.Seller_Details_GroupBox.ResumeLayout(False)
        Me.Seller_Details_GroupBox.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.TabPage43.ResumeLayout(False)
        Me.Despatch_GroupBox.ResumeLayout(False)
        Me.Despatch_GroupBox.PerformLayout()
        Me.Ship_Details_GroupBox.ResumeLayout(False)
        Me.Ship_Details_GroupBox.PerformLayout()
        Me.TabPage33.ResumeLayout(False)
        Me.Document_Period_Details_GroupBox.ResumeLayout(False)
        Me.Document_Period_Details_GroupBox.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.Payment_Details_GroupBox.ResumeLayout(False)
        Me.Payment_Details_GroupBox.PerformLayout()
        Me.TabPage44.ResumeLayout(False)
        Me.Additional_Document_GroupBox.ResumeLayout(False)
        Me.Additional_Document_GroupBox.PerformLayout()
        Me.Contract_Details_GroupBox.ResumeLayout(False)
        Me.Contract_Details_GroupBox.PerformLayout()
        Me.Preceding_Document_GroupBox.ResumeLayout(False)
        Me.Preceding_Document_GroupBox.PerformLayout()
        Me.TabPage45.ResumeLayout(False)
        Me.RRRPanel.ResumeLayout(False)
        Me.RRRPanel.PerformLayout()
        Me.TabPage46.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.TabPage51.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.EwayInvoice_Panel.ResumeLayout(False)
        Me.DCEway_TabControl.ResumeLayout(False)
        Me.GenerteEway_Tabpage.ResumeLayout(False)
        Me.GenerteEway_Tabpage.PerformLayout()
        Me.DC_Eway_01_Panel.ResumeLayout(False)
        Me.DC_Eway_01_Panel.PerformLayout()
        Me.DC_EwayBill_Show_Panel.ResumeLayout(False)
        Me.DC_EwayBill_Show_Panel.PerformLayout()
        CType(Me.Eway_Traqnsporter_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EwayBill_Setup_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Eway_Consignee_Panel.ResumeLayout(False)
        Me.Eway_Consignee_Panel.PerformLayout()
        Me.Eway_Consignor_Panel.ResumeLayout(False)
        Me.Eway_Consignor_Panel.PerformLayout()
        CType(Me.EwayBill_Main_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Cancel_E_Way_TabPage.ResumeLayout(False)
        Me.Cancel_E_Way_TabPage.PerformLayout()
        Me.Eway_Panel19.ResumeLayout(False)
        CType(Me.Eway_VehicleNo_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TM_GroupBox.ResumeLayout(False)
        CType(Me.TM_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TM_Saved_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Other_Reference_GBx.ResumeLayout(False)
        Me.Other_Reference_GBx.PerformLayout()
        Me.SO_TabControl.ResumeLayout(False)
        Me.OR_01TabPage.ResumeLayout(False)
        CType(Me.PL_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PL_MainDG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OR_02TabPage.ResumeLayout(False)
        Me.PLS_Save_Setting_CB.ResumeLayout(False)
        Me.PLS_Save_Setting_CB.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PL_Panel1.ResumeLayout(False)
        Me.PL_Panel1.PerformLayout()
        Me.MainReport_ContextMenuStrip.ResumeLayout(False)
        Me.ProductVsCustomer_GB.ResumeLayout(False)
        Me.PV_Panel.ResumeLayout(False)
        Me.PV_Panel.PerformLayout()
        CType(Me.Pvc_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Previous_Line_Data_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Previous_Line_Data_Group.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
