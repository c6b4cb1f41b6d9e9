Partial Class eInvoice
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Cust_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Cust_DataGridView.DefaultCellStyle = DataGridViewCellStyle41
        Me.Cust_DataGridView.Location = New System.Drawing.Point(0, 23)
        Me.Cust_DataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.Cust_DataGridView.Name = "Cust_DataGridView"
        Me.Cust_DataGridView.ReadOnly = True
        Me.Cust_DataGridView.RowHeadersVisible = False
        Me.Cust_DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Cust_DataGridView.Size = New System.Drawing.Size(356, 148)
        Me.Cust_DataGridView.TabIndex = 220
        '
        'ProductGroupBox2
        '
        Me.ProductGroupBox2.BackColor = System.Drawing.Color.White
        Me.ProductGroupBox2.Controls.Add(Me.Multi_Select_Label)
        Me.ProductGroupBox2.Controls.Add(Me.Product_Close_Button)
        Me.ProductGroupBox2.Controls.Add(Me.De_ProductDataGridView)
        Me.ProductGroupBox2.Controls.Add(Me.De_Search_Text)
        Me.ProductGroupBox2.Controls.Add(Me.De_PlusRow_LB)
        Me.ProductGroupBox2.Controls.Add(Me.De_MinusRow_LB)
        Me.ProductGroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductGroupBox2.Location = New System.Drawing.Point(26, 524)
        Me.ProductGroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.ProductGroupBox2.Name = "ProductGroupBox2"
        Me.ProductGroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.ProductGroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProductGroupBox2.Size = New System.Drawing.Size(417, 123)
        Me.ProductGroupBox2.TabIndex = 512
        Me.ProductGroupBox2.TabStop = False
        Me.ProductGroupBox2.Text = "          >>> Product List"
        Me.ProductGroupBox2.Visible = False
        '
        'Multi_Select_Label
        '
        Me.Multi_Select_Label.BackColor = System.Drawing.Color.Gray
        Me.Multi_Select_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Multi_Select_Label.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Multi_Select_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Multi_Select_Label.ForeColor = System.Drawing.Color.White
        Me.Multi_Select_Label.Location = New System.Drawing.Point(295, 2)
        Me.Multi_Select_Label.Name = "Multi_Select_Label"
        Me.Multi_Select_Label.Size = New System.Drawing.Size(82, 21)
        Me.Multi_Select_Label.TabIndex = 328
        Me.Multi_Select_Label.Text = "Multi Select"
        Me.Multi_Select_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Product_Close_Button
        '
        Me.Product_Close_Button.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Product_Close_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Product_Close_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Product_Close_Button.ForeColor = System.Drawing.Color.White
        Me.Product_Close_Button.Location = New System.Drawing.Point(1, -2)
        Me.Product_Close_Button.Name = "Product_Close_Button"
        Me.Product_Close_Button.Size = New System.Drawing.Size(25, 25)
        Me.Product_Close_Button.TabIndex = 327
        Me.Product_Close_Button.Text = "X"
        Me.Product_Close_Button.UseVisualStyleBackColor = False
        '
        'De_ProductDataGridView
        '
        Me.De_ProductDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_ProductDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle42
        Me.De_ProductDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_ProductDataGridView.Location = New System.Drawing.Point(5, 23)
        Me.De_ProductDataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.De_ProductDataGridView.Name = "De_ProductDataGridView"
        Me.De_ProductDataGridView.ReadOnly = True
        Me.De_ProductDataGridView.RowHeadersVisible = False
        Me.De_ProductDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.De_ProductDataGridView.Size = New System.Drawing.Size(104, 80)
        Me.De_ProductDataGridView.TabIndex = 220
        '
        'De_Search_Text
        '
        Me.De_Search_Text.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Search_Text.Location = New System.Drawing.Point(176, 85)
        Me.De_Search_Text.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Search_Text.Name = "De_Search_Text"
        Me.De_Search_Text.Size = New System.Drawing.Size(136, 18)
        Me.De_Search_Text.TabIndex = 325
        '
        'De_PlusRow_LB
        '
        Me.De_PlusRow_LB.BackColor = System.Drawing.Color.Cyan
        Me.De_PlusRow_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_PlusRow_LB.Location = New System.Drawing.Point(659, 39)
        Me.De_PlusRow_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.De_PlusRow_LB.Name = "De_PlusRow_LB"
        Me.De_PlusRow_LB.Size = New System.Drawing.Size(33, 25)
        Me.De_PlusRow_LB.TabIndex = 324
        Me.De_PlusRow_LB.Text = "+"
        Me.De_PlusRow_LB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'De_MinusRow_LB
        '
        Me.De_MinusRow_LB.BackColor = System.Drawing.Color.Cyan
        Me.De_MinusRow_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_MinusRow_LB.Location = New System.Drawing.Point(616, 39)
        Me.De_MinusRow_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.De_MinusRow_LB.Name = "De_MinusRow_LB"
        Me.De_MinusRow_LB.Size = New System.Drawing.Size(33, 25)
        Me.De_MinusRow_LB.TabIndex = 323
        Me.De_MinusRow_LB.Text = "-"
        Me.De_MinusRow_LB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Setting_TabControl
        '
        Me.Setting_TabControl.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.Setting_TabControl.Controls.Add(Me.ProductPage)
        Me.Setting_TabControl.Controls.Add(Me.MasterItemPage)
        Me.Setting_TabControl.Controls.Add(Me.OtherMainPage)
        Me.Setting_TabControl.Controls.Add(Me.Bottom_Total_TabPage_)
        Me.Setting_TabControl.Controls.Add(Me.TaxTabPage)
        Me.Setting_TabControl.Controls.Add(Me.JobPrint_Tab)
        Me.Setting_TabControl.Controls.Add(Me.JOBMaster_Tab)
        Me.Setting_TabControl.Controls.Add(Me.DSC_TabPage)
        Me.Setting_TabControl.Location = New System.Drawing.Point(143, 173)
        Me.Setting_TabControl.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Setting_TabControl.Multiline = True
        Me.Setting_TabControl.Name = "Setting_TabControl"
        Me.Setting_TabControl.SelectedIndex = 0
        Me.Setting_TabControl.Size = New System.Drawing.Size(1291, 638)
        Me.Setting_TabControl.TabIndex = 511
        Me.Setting_TabControl.Visible = False
        '
        'ProductPage
        '
        Me.ProductPage.Controls.Add(Me.DeItem_Set_Panel3)
        Me.ProductPage.Location = New System.Drawing.Point(23, 4)
        Me.ProductPage.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ProductPage.Name = "ProductPage"
        Me.ProductPage.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ProductPage.Size = New System.Drawing.Size(1264, 630)
        Me.ProductPage.TabIndex = 0
        Me.ProductPage.Text = "Product Setting"
        Me.ProductPage.UseVisualStyleBackColor = True
        '
        'DeItem_Set_Panel3
        '
        Me.DeItem_Set_Panel3.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.DeItem_Set_Panel3.Controls.Add(Me.Prn_Method_List)
        Me.DeItem_Set_Panel3.Controls.Add(Me.NotNullDataType_ListBox)
        Me.DeItem_Set_Panel3.Controls.Add(Me.NotNull_ListBox)
        Me.DeItem_Set_Panel3.Controls.Add(Me.HelpWindow)
        Me.DeItem_Set_Panel3.Controls.Add(Me.PriorityCheckBox)
        Me.DeItem_Set_Panel3.Controls.Add(Me.De_CutofItemName_CB)
        Me.DeItem_Set_Panel3.Controls.Add(Me.Label49)
        Me.DeItem_Set_Panel3.Controls.Add(Me.CloseButton_De_It_Setting)
        Me.DeItem_Set_Panel3.Controls.Add(Me.Save_Button_De_It_Setting)
        Me.DeItem_Set_Panel3.Controls.Add(Me.De_Item_Setting_DataGridView)
        Me.DeItem_Set_Panel3.Controls.Add(Me.De_Item_Setting_ListBox)
        Me.DeItem_Set_Panel3.Controls.Add(Me.De_Item_Setting_Show_BackDataGridView)
        Me.DeItem_Set_Panel3.Controls.Add(Me.De_Item_Setting_BackDataGridView)
        Me.DeItem_Set_Panel3.Location = New System.Drawing.Point(2, 2)
        Me.DeItem_Set_Panel3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.DeItem_Set_Panel3.Name = "DeItem_Set_Panel3"
        Me.DeItem_Set_Panel3.Size = New System.Drawing.Size(1434, 816)
        Me.DeItem_Set_Panel3.TabIndex = 266
        '
        'Prn_Method_List
        '
        Me.Prn_Method_List.FormattingEnabled = True
        Me.Prn_Method_List.Items.AddRange(New Object() {"", "M01", "M02", "M03", "M04", "M05", "M06"})
        Me.Prn_Method_List.Location = New System.Drawing.Point(841, 189)
        Me.Prn_Method_List.Name = "Prn_Method_List"
        Me.Prn_Method_List.Size = New System.Drawing.Size(120, 108)
        Me.Prn_Method_List.TabIndex = 346
        '
        'NotNullDataType_ListBox
        '
        Me.NotNullDataType_ListBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NotNullDataType_ListBox.FormattingEnabled = True
        Me.NotNullDataType_ListBox.Location = New System.Drawing.Point(1144, 475)
        Me.NotNullDataType_ListBox.Margin = New System.Windows.Forms.Padding(4)
        Me.NotNullDataType_ListBox.Name = "NotNullDataType_ListBox"
        Me.NotNullDataType_ListBox.Size = New System.Drawing.Size(108, 225)
        Me.NotNullDataType_ListBox.TabIndex = 345
        '
        'NotNull_ListBox
        '
        Me.NotNull_ListBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NotNull_ListBox.FormattingEnabled = True
        Me.NotNull_ListBox.Location = New System.Drawing.Point(1135, 242)
        Me.NotNull_ListBox.Margin = New System.Windows.Forms.Padding(4)
        Me.NotNull_ListBox.Name = "NotNull_ListBox"
        Me.NotNull_ListBox.Size = New System.Drawing.Size(117, 225)
        Me.NotNull_ListBox.TabIndex = 344
        '
        'HelpWindow
        '
        Me.HelpWindow.BackColor = System.Drawing.Color.Lime
        Me.HelpWindow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpWindow.Location = New System.Drawing.Point(1131, 59)
        Me.HelpWindow.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.HelpWindow.Name = "HelpWindow"
        Me.HelpWindow.Size = New System.Drawing.Size(163, 49)
        Me.HelpWindow.TabIndex = 308
        Me.HelpWindow.Tag = "New"
        Me.HelpWindow.Text = "Help / Short Cut keyWindow"
        Me.HelpWindow.UseVisualStyleBackColor = False
        '
        'PriorityCheckBox
        '
        Me.PriorityCheckBox.AutoSize = True
        Me.PriorityCheckBox.Location = New System.Drawing.Point(1139, 170)
        Me.PriorityCheckBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PriorityCheckBox.Name = "PriorityCheckBox"
        Me.PriorityCheckBox.Size = New System.Drawing.Size(106, 17)
        Me.PriorityCheckBox.TabIndex = 307
        Me.PriorityCheckBox.Text = "PriorityCheckBox"
        Me.PriorityCheckBox.UseVisualStyleBackColor = True
        '
        'De_CutofItemName_CB
        '
        Me.De_CutofItemName_CB.FormattingEnabled = True
        Me.De_CutofItemName_CB.Location = New System.Drawing.Point(1139, 202)
        Me.De_CutofItemName_CB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_CutofItemName_CB.Name = "De_CutofItemName_CB"
        Me.De_CutofItemName_CB.Size = New System.Drawing.Size(113, 21)
        Me.De_CutofItemName_CB.TabIndex = 306
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(243, 9)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(93, 15)
        Me.Label49.TabIndex = 305
        Me.Label49.Text = "Product  Setting"
        '
        'CloseButton_De_It_Setting
        '
        Me.CloseButton_De_It_Setting.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseButton_De_It_Setting.Location = New System.Drawing.Point(107, 5)
        Me.CloseButton_De_It_Setting.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.CloseButton_De_It_Setting.Name = "CloseButton_De_It_Setting"
        Me.CloseButton_De_It_Setting.Size = New System.Drawing.Size(97, 27)
        Me.CloseButton_De_It_Setting.TabIndex = 264
        Me.CloseButton_De_It_Setting.Tag = "New"
        Me.CloseButton_De_It_Setting.Text = "Close"
        Me.CloseButton_De_It_Setting.UseVisualStyleBackColor = True
        '
        'Save_Button_De_It_Setting
        '
        Me.Save_Button_De_It_Setting.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_Button_De_It_Setting.Location = New System.Drawing.Point(3, 5)
        Me.Save_Button_De_It_Setting.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Save_Button_De_It_Setting.Name = "Save_Button_De_It_Setting"
        Me.Save_Button_De_It_Setting.Size = New System.Drawing.Size(97, 27)
        Me.Save_Button_De_It_Setting.TabIndex = 263
        Me.Save_Button_De_It_Setting.Tag = "New"
        Me.Save_Button_De_It_Setting.Text = "Save"
        Me.Save_Button_De_It_Setting.UseVisualStyleBackColor = True
        '
        'De_Item_Setting_DataGridView
        '
        Me.De_Item_Setting_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_Item_Setting_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.De_It_DBName, Me.De_It_Display, Me.De_It_Type, Me.De_It_Width, Me.De_It_Visible, Me.De_It_Priority, Me.De_It_ReadWrite, Me.De_It_Alignment, Me.De_It_Decimal, Me.De_It_Characteristic, Me.De_It_PrnMethod, Me.De_It_Null})
        Me.De_Item_Setting_DataGridView.Location = New System.Drawing.Point(3, 59)
        Me.De_Item_Setting_DataGridView.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Item_Setting_DataGridView.Name = "De_Item_Setting_DataGridView"
        Me.De_Item_Setting_DataGridView.Size = New System.Drawing.Size(1124, 644)
        Me.De_Item_Setting_DataGridView.TabIndex = 22
        '
        'De_It_DBName
        '
        Me.De_It_DBName.HeaderText = "DBName"
        Me.De_It_DBName.Name = "De_It_DBName"
        Me.De_It_DBName.ReadOnly = True
        Me.De_It_DBName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.De_It_DBName.Width = 120
        '
        'De_It_Display
        '
        Me.De_It_Display.HeaderText = "Display"
        Me.De_It_Display.Name = "De_It_Display"
        Me.De_It_Display.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.De_It_Display.Width = 150
        '
        'De_It_Type
        '
        Me.De_It_Type.HeaderText = "Type"
        Me.De_It_Type.Name = "De_It_Type"
        Me.De_It_Type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.De_It_Type.Width = 50
        '
        'De_It_Width
        '
        Me.De_It_Width.HeaderText = "Width"
        Me.De_It_Width.Name = "De_It_Width"
        Me.De_It_Width.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.De_It_Width.Width = 50
        '
        'De_It_Visible
        '
        Me.De_It_Visible.HeaderText = "Default Visible"
        Me.De_It_Visible.Name = "De_It_Visible"
        Me.De_It_Visible.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.De_It_Visible.Width = 50
        '
        'De_It_Priority
        '
        Me.De_It_Priority.HeaderText = "Priority"
        Me.De_It_Priority.Name = "De_It_Priority"
        Me.De_It_Priority.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'De_It_ReadWrite
        '
        Me.De_It_ReadWrite.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.De_It_ReadWrite.HeaderText = "Read / Write"
        Me.De_It_ReadWrite.Items.AddRange(New Object() {"", "Read"})
        Me.De_It_ReadWrite.Name = "De_It_ReadWrite"
        '
        'De_It_Alignment
        '
        Me.De_It_Alignment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.De_It_Alignment.HeaderText = "Align"
        Me.De_It_Alignment.Items.AddRange(New Object() {"", "Near", "Far", "Center"})
        Me.De_It_Alignment.Name = "De_It_Alignment"
        Me.De_It_Alignment.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_It_Alignment.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'De_It_Decimal
        '
        Me.De_It_Decimal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.De_It_Decimal.HeaderText = "Decimal"
        Me.De_It_Decimal.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.De_It_Decimal.Name = "De_It_Decimal"
        Me.De_It_Decimal.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_It_Decimal.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'De_It_Characteristic
        '
        Me.De_It_Characteristic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.De_It_Characteristic.HeaderText = "Characteristic"
        Me.De_It_Characteristic.Name = "De_It_Characteristic"
        Me.De_It_Characteristic.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_It_Characteristic.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'De_It_PrnMethod
        '
        Me.De_It_PrnMethod.HeaderText = "Visible Method"
        Me.De_It_PrnMethod.Name = "De_It_PrnMethod"
        Me.De_It_PrnMethod.ReadOnly = True
        Me.De_It_PrnMethod.Width = 70
        '
        'De_It_Null
        '
        Me.De_It_Null.HeaderText = "NULL"
        Me.De_It_Null.Items.AddRange(New Object() {"DATA", "NULL"})
        Me.De_It_Null.Name = "De_It_Null"
        '
        'De_Item_Setting_ListBox
        '
        Me.De_Item_Setting_ListBox.BackColor = System.Drawing.Color.LightSeaGreen
        Me.De_Item_Setting_ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Item_Setting_ListBox.FormattingEnabled = True
        Me.De_Item_Setting_ListBox.ItemHeight = 16
        Me.De_Item_Setting_ListBox.Location = New System.Drawing.Point(536, 685)
        Me.De_Item_Setting_ListBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Item_Setting_ListBox.Name = "De_Item_Setting_ListBox"
        Me.De_Item_Setting_ListBox.Size = New System.Drawing.Size(176, 20)
        Me.De_Item_Setting_ListBox.TabIndex = 267
        '
        'De_Item_Setting_Show_BackDataGridView
        '
        Me.De_Item_Setting_Show_BackDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_Item_Setting_Show_BackDataGridView.Location = New System.Drawing.Point(339, 685)
        Me.De_Item_Setting_Show_BackDataGridView.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Item_Setting_Show_BackDataGridView.Name = "De_Item_Setting_Show_BackDataGridView"
        Me.De_Item_Setting_Show_BackDataGridView.Size = New System.Drawing.Size(147, 32)
        Me.De_Item_Setting_Show_BackDataGridView.TabIndex = 266
        '
        'De_Item_Setting_BackDataGridView
        '
        Me.De_Item_Setting_BackDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_Item_Setting_BackDataGridView.Location = New System.Drawing.Point(32, 685)
        Me.De_Item_Setting_BackDataGridView.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Item_Setting_BackDataGridView.Name = "De_Item_Setting_BackDataGridView"
        Me.De_Item_Setting_BackDataGridView.Size = New System.Drawing.Size(296, 37)
        Me.De_Item_Setting_BackDataGridView.TabIndex = 265
        '
        'MasterItemPage
        '
        Me.MasterItemPage.Controls.Add(Me.MasterProductPanel1)
        Me.MasterItemPage.Location = New System.Drawing.Point(23, 4)
        Me.MasterItemPage.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MasterItemPage.Name = "MasterItemPage"
        Me.MasterItemPage.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MasterItemPage.Size = New System.Drawing.Size(1264, 630)
        Me.MasterItemPage.TabIndex = 1
        Me.MasterItemPage.Text = "Master Product"
        Me.MasterItemPage.UseVisualStyleBackColor = True
        '
        'MasterProductPanel1
        '
        Me.MasterProductPanel1.BackColor = System.Drawing.Color.Pink
        Me.MasterProductPanel1.Controls.Add(Me.De_MasterItem_Setup_DG)
        Me.MasterProductPanel1.Controls.Add(Me.Label50)
        Me.MasterProductPanel1.Controls.Add(Me.De_MasterItem_Setup_2ndListBox)
        Me.MasterProductPanel1.Controls.Add(Me.CloseButton_De_MIt)
        Me.MasterProductPanel1.Controls.Add(Me.Save_Button_De_MIt)
        Me.MasterProductPanel1.Controls.Add(Me.De_MasterItem_Setup_ListBox)
        Me.MasterProductPanel1.Controls.Add(Me.De_MasterItem_Setup_Saved_DG)
        Me.MasterProductPanel1.Location = New System.Drawing.Point(9, 5)
        Me.MasterProductPanel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MasterProductPanel1.Name = "MasterProductPanel1"
        Me.MasterProductPanel1.Size = New System.Drawing.Size(1183, 849)
        Me.MasterProductPanel1.TabIndex = 268
        '
        'De_MasterItem_Setup_DG
        '
        Me.De_MasterItem_Setup_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_MasterItem_Setup_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.De_MIt_DBName, Me.De_MIt_Display, Me.De_MIt_Hide, Me.De_MIt_Width})
        Me.De_MasterItem_Setup_DG.Location = New System.Drawing.Point(3, 29)
        Me.De_MasterItem_Setup_DG.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_MasterItem_Setup_DG.Name = "De_MasterItem_Setup_DG"
        Me.De_MasterItem_Setup_DG.Size = New System.Drawing.Size(755, 709)
        Me.De_MasterItem_Setup_DG.TabIndex = 298
        '
        'De_MIt_DBName
        '
        Me.De_MIt_DBName.HeaderText = "DBName"
        Me.De_MIt_DBName.Name = "De_MIt_DBName"
        Me.De_MIt_DBName.ReadOnly = True
        '
        'De_MIt_Display
        '
        Me.De_MIt_Display.HeaderText = "Display"
        Me.De_MIt_Display.Name = "De_MIt_Display"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(214, 10)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(123, 15)
        Me.Label50.TabIndex = 304
        Me.Label50.Text = "Master Product / Item"
        '
        'De_MasterItem_Setup_2ndListBox
        '
        Me.De_MasterItem_Setup_2ndListBox.BackColor = System.Drawing.Color.LightSeaGreen
        Me.De_MasterItem_Setup_2ndListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_MasterItem_Setup_2ndListBox.FormattingEnabled = True
        Me.De_MasterItem_Setup_2ndListBox.ItemHeight = 16
        Me.De_MasterItem_Setup_2ndListBox.Location = New System.Drawing.Point(828, 114)
        Me.De_MasterItem_Setup_2ndListBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_MasterItem_Setup_2ndListBox.Name = "De_MasterItem_Setup_2ndListBox"
        Me.De_MasterItem_Setup_2ndListBox.Size = New System.Drawing.Size(88, 36)
        Me.De_MasterItem_Setup_2ndListBox.TabIndex = 303
        '
        'CloseButton_De_MIt
        '
        Me.CloseButton_De_MIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseButton_De_MIt.Location = New System.Drawing.Point(110, 2)
        Me.CloseButton_De_MIt.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.CloseButton_De_MIt.Name = "CloseButton_De_MIt"
        Me.CloseButton_De_MIt.Size = New System.Drawing.Size(97, 24)
        Me.CloseButton_De_MIt.TabIndex = 301
        Me.CloseButton_De_MIt.Tag = "New"
        Me.CloseButton_De_MIt.Text = "Close"
        Me.CloseButton_De_MIt.UseVisualStyleBackColor = True
        '
        'Save_Button_De_MIt
        '
        Me.Save_Button_De_MIt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_Button_De_MIt.Location = New System.Drawing.Point(6, 2)
        Me.Save_Button_De_MIt.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Save_Button_De_MIt.Name = "Save_Button_De_MIt"
        Me.Save_Button_De_MIt.Size = New System.Drawing.Size(97, 24)
        Me.Save_Button_De_MIt.TabIndex = 300
        Me.Save_Button_De_MIt.Tag = "New"
        Me.Save_Button_De_MIt.Text = "Save"
        Me.Save_Button_De_MIt.UseVisualStyleBackColor = True
        '
        'De_MasterItem_Setup_ListBox
        '
        Me.De_MasterItem_Setup_ListBox.BackColor = System.Drawing.Color.LightSeaGreen
        Me.De_MasterItem_Setup_ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_MasterItem_Setup_ListBox.FormattingEnabled = True
        Me.De_MasterItem_Setup_ListBox.ItemHeight = 16
        Me.De_MasterItem_Setup_ListBox.Location = New System.Drawing.Point(1031, 112)
        Me.De_MasterItem_Setup_ListBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_MasterItem_Setup_ListBox.Name = "De_MasterItem_Setup_ListBox"
        Me.De_MasterItem_Setup_ListBox.Size = New System.Drawing.Size(88, 36)
        Me.De_MasterItem_Setup_ListBox.TabIndex = 299
        '
        'Bottom_Total_TabPage_
        '
        Me.Bottom_Total_TabPage_.Controls.Add(Me.DeTotal_SetupPanel1)
        Me.Bottom_Total_TabPage_.Location = New System.Drawing.Point(23, 4)
        Me.Bottom_Total_TabPage_.Name = "Bottom_Total_TabPage_"
        Me.Bottom_Total_TabPage_.Padding = New System.Windows.Forms.Padding(3)
        Me.Bottom_Total_TabPage_.Size = New System.Drawing.Size(1264, 630)
        Me.Bottom_Total_TabPage_.TabIndex = 7
        Me.Bottom_Total_TabPage_.Text = "Bottom Total"
        Me.Bottom_Total_TabPage_.UseVisualStyleBackColor = True
        '
        'DeTotal_SetupPanel1
        '
        Me.DeTotal_SetupPanel1.BackColor = System.Drawing.Color.Thistle
        Me.DeTotal_SetupPanel1.Controls.Add(Me.CloseButton_DeTotal_Setup)
        Me.DeTotal_SetupPanel1.Controls.Add(Me.SaveButton_DeTotal_Setup)
        Me.DeTotal_SetupPanel1.Controls.Add(Me.Label89)
        Me.DeTotal_SetupPanel1.Controls.Add(Me.DeTotal_SetupDataGridView)
        Me.DeTotal_SetupPanel1.Controls.Add(Me.DeTotal_SetupShowDataGridView)
        Me.DeTotal_SetupPanel1.Controls.Add(Me.DeTotal_Show_ListBox)
        Me.DeTotal_SetupPanel1.Controls.Add(Me.DeTotal_SetupShow_ListBox)
        Me.DeTotal_SetupPanel1.Location = New System.Drawing.Point(24, 13)
        Me.DeTotal_SetupPanel1.Name = "DeTotal_SetupPanel1"
        Me.DeTotal_SetupPanel1.Size = New System.Drawing.Size(629, 354)
        Me.DeTotal_SetupPanel1.TabIndex = 310
        '
        'CloseButton_DeTotal_Setup
        '
        Me.CloseButton_DeTotal_Setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseButton_DeTotal_Setup.Location = New System.Drawing.Point(74, 3)
        Me.CloseButton_DeTotal_Setup.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CloseButton_DeTotal_Setup.Name = "CloseButton_DeTotal_Setup"
        Me.CloseButton_DeTotal_Setup.Size = New System.Drawing.Size(63, 23)
        Me.CloseButton_DeTotal_Setup.TabIndex = 311
        Me.CloseButton_DeTotal_Setup.Tag = "New"
        Me.CloseButton_DeTotal_Setup.Text = "Close"
        Me.CloseButton_DeTotal_Setup.UseVisualStyleBackColor = True
        '
        'SaveButton_DeTotal_Setup
        '
        Me.SaveButton_DeTotal_Setup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton_DeTotal_Setup.Location = New System.Drawing.Point(7, 3)
        Me.SaveButton_DeTotal_Setup.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.SaveButton_DeTotal_Setup.Name = "SaveButton_DeTotal_Setup"
        Me.SaveButton_DeTotal_Setup.Size = New System.Drawing.Size(63, 23)
        Me.SaveButton_DeTotal_Setup.TabIndex = 310
        Me.SaveButton_DeTotal_Setup.Tag = "New"
        Me.SaveButton_DeTotal_Setup.Text = "Save"
        Me.SaveButton_DeTotal_Setup.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(145, 7)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(79, 15)
        Me.Label89.TabIndex = 309
        Me.Label89.Text = "Total_Setting"
        '
        'DeTotal_SetupDataGridView
        '
        Me.DeTotal_SetupDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DeTotal_SetupDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.De_Total_Set_DBName, Me.De_Total_Set_Display, Me.De_Total_Set_Hide, Me.De_Total_Set_Width, Me.De_Total_Set_Type, Me.De_Total_Set_Priority})
        Me.DeTotal_SetupDataGridView.Location = New System.Drawing.Point(5, 28)
        Me.DeTotal_SetupDataGridView.Name = "DeTotal_SetupDataGridView"
        Me.DeTotal_SetupDataGridView.RowTemplate.Height = 24
        Me.DeTotal_SetupDataGridView.Size = New System.Drawing.Size(605, 109)
        Me.DeTotal_SetupDataGridView.TabIndex = 23
        '
        'De_Total_Set_DBName
        '
        Me.De_Total_Set_DBName.HeaderText = "DBName"
        Me.De_Total_Set_DBName.Name = "De_Total_Set_DBName"
        Me.De_Total_Set_DBName.ReadOnly = True
        Me.De_Total_Set_DBName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'De_Total_Set_Display
        '
        Me.De_Total_Set_Display.HeaderText = "Display"
        Me.De_Total_Set_Display.Name = "De_Total_Set_Display"
        Me.De_Total_Set_Display.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'De_Total_Set_Hide
        '
        Me.De_Total_Set_Hide.HeaderText = "Hide=2"
        Me.De_Total_Set_Hide.Name = "De_Total_Set_Hide"
        Me.De_Total_Set_Hide.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.De_Total_Set_Hide.Width = 50
        '
        'De_Total_Set_Width
        '
        Me.De_Total_Set_Width.HeaderText = "Width"
        Me.De_Total_Set_Width.Name = "De_Total_Set_Width"
        Me.De_Total_Set_Width.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.De_Total_Set_Width.Width = 50
        '
        'De_Total_Set_Type
        '
        Me.De_Total_Set_Type.HeaderText = "Type"
        Me.De_Total_Set_Type.Name = "De_Total_Set_Type"
        Me.De_Total_Set_Type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'De_Total_Set_Priority
        '
        Me.De_Total_Set_Priority.HeaderText = "Priority"
        Me.De_Total_Set_Priority.Name = "De_Total_Set_Priority"
        Me.De_Total_Set_Priority.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DeTotal_SetupShowDataGridView
        '
        Me.DeTotal_SetupShowDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DeTotal_SetupShowDataGridView.Location = New System.Drawing.Point(23, 144)
        Me.DeTotal_SetupShowDataGridView.Name = "DeTotal_SetupShowDataGridView"
        Me.DeTotal_SetupShowDataGridView.Size = New System.Drawing.Size(117, 39)
        Me.DeTotal_SetupShowDataGridView.TabIndex = 312
        '
        'DeTotal_Show_ListBox
        '
        Me.DeTotal_Show_ListBox.BackColor = System.Drawing.Color.LightSeaGreen
        Me.DeTotal_Show_ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeTotal_Show_ListBox.FormattingEnabled = True
        Me.DeTotal_Show_ListBox.ItemHeight = 16
        Me.DeTotal_Show_ListBox.Location = New System.Drawing.Point(111, 276)
        Me.DeTotal_Show_ListBox.Name = "DeTotal_Show_ListBox"
        Me.DeTotal_Show_ListBox.Size = New System.Drawing.Size(163, 84)
        Me.DeTotal_Show_ListBox.TabIndex = 314
        '
        'DeTotal_SetupShow_ListBox
        '
        Me.DeTotal_SetupShow_ListBox.BackColor = System.Drawing.Color.LightSeaGreen
        Me.DeTotal_SetupShow_ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeTotal_SetupShow_ListBox.FormattingEnabled = True
        Me.DeTotal_SetupShow_ListBox.ItemHeight = 16
        Me.DeTotal_SetupShow_ListBox.Location = New System.Drawing.Point(213, 154)
        Me.DeTotal_SetupShow_ListBox.Name = "DeTotal_SetupShow_ListBox"
        Me.DeTotal_SetupShow_ListBox.Size = New System.Drawing.Size(163, 84)
        Me.DeTotal_SetupShow_ListBox.TabIndex = 313
        '
        'DSC_TabPage
        '
        Me.DSC_TabPage.Controls.Add(Me.Close_DigSig_Btn)
        Me.DSC_TabPage.Controls.Add(Me.Machine_CpuId_TB)
        Me.DSC_TabPage.Controls.Add(Me.Label119)
        Me.DSC_TabPage.Controls.Add(Me.TabControl2)
        Me.DSC_TabPage.Location = New System.Drawing.Point(23, 4)
        Me.DSC_TabPage.Name = "DSC_TabPage"
        Me.DSC_TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.DSC_TabPage.Size = New System.Drawing.Size(1264, 630)
        Me.DSC_TabPage.TabIndex = 6
        Me.DSC_TabPage.Text = "Digital Sign"
        Me.DSC_TabPage.UseVisualStyleBackColor = True
        '
        'Close_DigSig_Btn
        '
        Me.Close_DigSig_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Close_DigSig_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Close_DigSig_Btn.Location = New System.Drawing.Point(486, 7)
        Me.Close_DigSig_Btn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Close_DigSig_Btn.Name = "Close_DigSig_Btn"
        Me.Close_DigSig_Btn.Size = New System.Drawing.Size(47, 41)
        Me.Close_DigSig_Btn.TabIndex = 518
        Me.Close_DigSig_Btn.Tag = "New"
        Me.Close_DigSig_Btn.Text = "Close"
        Me.Close_DigSig_Btn.UseVisualStyleBackColor = False
        '
        'Machine_CpuId_TB
        '
        Me.Machine_CpuId_TB.Location = New System.Drawing.Point(102, 11)
        Me.Machine_CpuId_TB.Name = "Machine_CpuId_TB"
        Me.Machine_CpuId_TB.ReadOnly = True
        Me.Machine_CpuId_TB.Size = New System.Drawing.Size(327, 20)
        Me.Machine_CpuId_TB.TabIndex = 517
        Me.Machine_CpuId_TB.Text = "CPUID"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(27, 14)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(65, 13)
        Me.Label119.TabIndex = 516
        Me.Label119.Text = "Machine_ID"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage21)
        Me.TabControl2.Controls.Add(Me.TabPage22)
        Me.TabControl2.Location = New System.Drawing.Point(20, 40)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1104, 569)
        Me.TabControl2.TabIndex = 2
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.DSC_SignLocation_LB)
        Me.TabPage21.Controls.Add(Me.RF_FileListBox)
        Me.TabPage21.Controls.Add(Me.Show_Digit_Sign_Window_Form)
        Me.TabPage21.Controls.Add(Me.FileName_Signed)
        Me.TabPage21.Controls.Add(Me.FileName_LB)
        Me.TabPage21.Controls.Add(Me.CB_AddFile_Btn)
        Me.TabPage21.Controls.Add(Me.CB_ShwFile_Btn)
        Me.TabPage21.Controls.Add(Me.SupportDocumnet_CBx)
        Me.TabPage21.Controls.Add(Me.Label112)
        Me.TabPage21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(1096, 543)
        Me.TabPage21.TabIndex = 0
        Me.TabPage21.Text = "DSC"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'DSC_SignLocation_LB
        '
        Me.DSC_SignLocation_LB.AutoSize = True
        Me.DSC_SignLocation_LB.Location = New System.Drawing.Point(21, 170)
        Me.DSC_SignLocation_LB.Name = "DSC_SignLocation_LB"
        Me.DSC_SignLocation_LB.Size = New System.Drawing.Size(174, 20)
        Me.DSC_SignLocation_LB.TabIndex = 338
        Me.DSC_SignLocation_LB.Text = "DSC_SignLocation_LB"
        '
        'RF_FileListBox
        '
        Me.RF_FileListBox.FormattingEnabled = True
        Me.RF_FileListBox.ItemHeight = 20
        Me.RF_FileListBox.Location = New System.Drawing.Point(475, 235)
        Me.RF_FileListBox.Name = "RF_FileListBox"
        Me.RF_FileListBox.Size = New System.Drawing.Size(564, 104)
        Me.RF_FileListBox.TabIndex = 337
        '
        'Show_Digit_Sign_Window_Form
        '
        Me.Show_Digit_Sign_Window_Form.AutoSize = True
        Me.Show_Digit_Sign_Window_Form.Location = New System.Drawing.Point(827, 132)
        Me.Show_Digit_Sign_Window_Form.Name = "Show_Digit_Sign_Window_Form"
        Me.Show_Digit_Sign_Window_Form.Size = New System.Drawing.Size(241, 24)
        Me.Show_Digit_Sign_Window_Form.TabIndex = 336
        Me.Show_Digit_Sign_Window_Form.Text = "Show Digit Sign Window Form"
        Me.Show_Digit_Sign_Window_Form.UseVisualStyleBackColor = True
        '
        'FileName_Signed
        '
        Me.FileName_Signed.AutoSize = True
        Me.FileName_Signed.Location = New System.Drawing.Point(21, 471)
        Me.FileName_Signed.Name = "FileName_Signed"
        Me.FileName_Signed.Size = New System.Drawing.Size(135, 20)
        Me.FileName_Signed.TabIndex = 335
        Me.FileName_Signed.Text = "FileName_Signed"
        '
        'FileName_LB
        '
        Me.FileName_LB.AutoSize = True
        Me.FileName_LB.Location = New System.Drawing.Point(21, 430)
        Me.FileName_LB.Name = "FileName_LB"
        Me.FileName_LB.Size = New System.Drawing.Size(105, 20)
        Me.FileName_LB.TabIndex = 334
        Me.FileName_LB.Text = "FileName_LB"
        '
        'CB_AddFile_Btn
        '
        Me.CB_AddFile_Btn.Location = New System.Drawing.Point(929, 27)
        Me.CB_AddFile_Btn.Name = "CB_AddFile_Btn"
        Me.CB_AddFile_Btn.Size = New System.Drawing.Size(68, 66)
        Me.CB_AddFile_Btn.TabIndex = 333
        Me.CB_AddFile_Btn.Text = "Select"
        Me.CB_AddFile_Btn.UseVisualStyleBackColor = True
        '
        'CB_ShwFile_Btn
        '
        Me.CB_ShwFile_Btn.Location = New System.Drawing.Point(1018, 27)
        Me.CB_ShwFile_Btn.Name = "CB_ShwFile_Btn"
        Me.CB_ShwFile_Btn.Size = New System.Drawing.Size(68, 66)
        Me.CB_ShwFile_Btn.TabIndex = 332
        Me.CB_ShwFile_Btn.Text = "DSC"
        Me.CB_ShwFile_Btn.UseVisualStyleBackColor = True
        '
        'SupportDocumnet_CBx
        '
        Me.SupportDocumnet_CBx.FormattingEnabled = True
        Me.SupportDocumnet_CBx.Location = New System.Drawing.Point(189, 65)
        Me.SupportDocumnet_CBx.Name = "SupportDocumnet_CBx"
        Me.SupportDocumnet_CBx.Size = New System.Drawing.Size(713, 28)
        Me.SupportDocumnet_CBx.Sorted = True
        Me.SupportDocumnet_CBx.TabIndex = 331
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(23, 73)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(160, 20)
        Me.Label112.TabIndex = 330
        Me.Label112.Text = "File Name && Location"
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.PWD_TB)
        Me.TabPage22.Controls.Add(Me.SetPanel1)
        Me.TabPage22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(1096, 543)
        Me.TabPage22.TabIndex = 1
        Me.TabPage22.Text = "Setting"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'PWD_TB
        '
        Me.PWD_TB.Location = New System.Drawing.Point(842, 11)
        Me.PWD_TB.Name = "PWD_TB"
        Me.PWD_TB.PasswordChar = Global.Microsoft.VisualBasic.ChrW(36)
        Me.PWD_TB.Size = New System.Drawing.Size(220, 22)
        Me.PWD_TB.TabIndex = 339
        '
        'SetPanel1
        '
        Me.SetPanel1.Controls.Add(Me.DSC_Setting_DG)
        Me.SetPanel1.Controls.Add(Me.Remove_Setting_Btn)
        Me.SetPanel1.Controls.Add(Me.DSCID_RTB)
        Me.SetPanel1.Controls.Add(Me.DSC_Name_Cbx)
        Me.SetPanel1.Controls.Add(Me.Label121)
        Me.SetPanel1.Controls.Add(Me.RichTextBox3)
        Me.SetPanel1.Controls.Add(Me.Save_Setting_Btn)
        Me.SetPanel1.Controls.Add(Me.SignXY_TB)
        Me.SetPanel1.Controls.Add(Me.Authtoken_RTB)
        Me.SetPanel1.Controls.Add(Me.TCL_RTB)
        Me.SetPanel1.Controls.Add(Me.Label114)
        Me.SetPanel1.Controls.Add(Me.Label115)
        Me.SetPanel1.Controls.Add(Me.Label116)
        Me.SetPanel1.Controls.Add(Me.Label118)
        Me.SetPanel1.Location = New System.Drawing.Point(22, 39)
        Me.SetPanel1.Name = "SetPanel1"
        Me.SetPanel1.Size = New System.Drawing.Size(1066, 450)
        Me.SetPanel1.TabIndex = 339
        '
        'DSC_Setting_DG
        '
        Me.DSC_Setting_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DSC_Setting_DG.Location = New System.Drawing.Point(977, 78)
        Me.DSC_Setting_DG.Name = "DSC_Setting_DG"
        Me.DSC_Setting_DG.Size = New System.Drawing.Size(150, 232)
        Me.DSC_Setting_DG.TabIndex = 515
        '
        'Remove_Setting_Btn
        '
        Me.Remove_Setting_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Remove_Setting_Btn.Location = New System.Drawing.Point(456, 18)
        Me.Remove_Setting_Btn.Name = "Remove_Setting_Btn"
        Me.Remove_Setting_Btn.Size = New System.Drawing.Size(136, 50)
        Me.Remove_Setting_Btn.TabIndex = 342
        Me.Remove_Setting_Btn.Text = "Remove"
        Me.Remove_Setting_Btn.UseVisualStyleBackColor = False
        '
        'DSCID_RTB
        '
        Me.DSCID_RTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DSCID_RTB.FormattingEnabled = True
        Me.DSCID_RTB.Location = New System.Drawing.Point(100, 78)
        Me.DSCID_RTB.Name = "DSCID_RTB"
        Me.DSCID_RTB.Size = New System.Drawing.Size(865, 28)
        Me.DSCID_RTB.TabIndex = 341
        '
        'DSC_Name_Cbx
        '
        Me.DSC_Name_Cbx.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DSC_Name_Cbx.FormattingEnabled = True
        Me.DSC_Name_Cbx.Location = New System.Drawing.Point(98, 40)
        Me.DSC_Name_Cbx.MaxLength = 15
        Me.DSC_Name_Cbx.Name = "DSC_Name_Cbx"
        Me.DSC_Name_Cbx.Size = New System.Drawing.Size(173, 28)
        Me.DSC_Name_Cbx.TabIndex = 340
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(21, 48)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(44, 16)
        Me.Label121.TabIndex = 339
        Me.Label121.Text = "Name"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Location = New System.Drawing.Point(39, 331)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(621, 34)
        Me.RichTextBox3.TabIndex = 338
        Me.RichTextBox3.Text = "https://qaesignsandbox.truecopy.in/allsign/v1/signprofile.tc"
        '
        'Save_Setting_Btn
        '
        Me.Save_Setting_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Save_Setting_Btn.Location = New System.Drawing.Point(308, 19)
        Me.Save_Setting_Btn.Name = "Save_Setting_Btn"
        Me.Save_Setting_Btn.Size = New System.Drawing.Size(136, 50)
        Me.Save_Setting_Btn.TabIndex = 337
        Me.Save_Setting_Btn.Text = "Save"
        Me.Save_Setting_Btn.UseVisualStyleBackColor = False
        '
        'SignXY_TB
        '
        Me.SignXY_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignXY_TB.Location = New System.Drawing.Point(96, 285)
        Me.SignXY_TB.Name = "SignXY_TB"
        Me.SignXY_TB.Size = New System.Drawing.Size(101, 26)
        Me.SignXY_TB.TabIndex = 336
        Me.SignXY_TB.Text = "[390:60]"
        '
        'Authtoken_RTB
        '
        Me.Authtoken_RTB.Location = New System.Drawing.Point(96, 161)
        Me.Authtoken_RTB.Name = "Authtoken_RTB"
        Me.Authtoken_RTB.Size = New System.Drawing.Size(869, 119)
        Me.Authtoken_RTB.TabIndex = 6
        Me.Authtoken_RTB.Text = ""
        '
        'TCL_RTB
        '
        Me.TCL_RTB.Location = New System.Drawing.Point(96, 114)
        Me.TCL_RTB.Name = "TCL_RTB"
        Me.TCL_RTB.Size = New System.Drawing.Size(869, 34)
        Me.TCL_RTB.TabIndex = 5
        Me.TCL_RTB.Text = ""
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(21, 288)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(58, 16)
        Me.Label114.TabIndex = 3
        Me.Label114.Text = "Location"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(21, 161)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(69, 16)
        Me.Label115.TabIndex = 2
        Me.Label115.Text = "Authtoken:"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(21, 122)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(71, 16)
        Me.Label116.TabIndex = 1
        Me.Label116.Text = "TCL Code:"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(21, 85)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(55, 16)
        Me.Label118.TabIndex = 0
        Me.Label118.Text = "DSC- ID"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Product_Count_ListBox)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(92, 59)
        Me.GroupBox1.TabIndex = 519
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Bank End Variable"
        Me.GroupBox1.Visible = False
        '
        'Product_Count_ListBox
        '
        Me.Product_Count_ListBox.FormattingEnabled = True
        Me.Product_Count_ListBox.Location = New System.Drawing.Point(13, 19)
        Me.Product_Count_ListBox.Name = "Product_Count_ListBox"
        Me.Product_Count_ListBox.Size = New System.Drawing.Size(168, 30)
        Me.Product_Count_ListBox.TabIndex = 0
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
        'IRN_Cancelled_DateTime_TB
        '
        Me.IRN_Cancelled_DateTime_TB.Location = New System.Drawing.Point(6, 28)
        Me.IRN_Cancelled_DateTime_TB.Name = "IRN_Cancelled_DateTime_TB"
        Me.IRN_Cancelled_DateTime_TB.ReadOnly = True
        Me.IRN_Cancelled_DateTime_TB.Size = New System.Drawing.Size(172, 22)
        Me.IRN_Cancelled_DateTime_TB.TabIndex = 495
        Me.ToolTip_ALL.SetToolTip(Me.IRN_Cancelled_DateTime_TB, "Vehicle number of the transport vehicle.")
        '
        'EINV_EinvoicePdf
        '
        Me.EINV_EinvoicePdf.Location = New System.Drawing.Point(141, 22)
        Me.EINV_EinvoicePdf.Multiline = True
        Me.EINV_EinvoicePdf.Name = "EINV_EinvoicePdf"
        Me.EINV_EinvoicePdf.ReadOnly = True
        Me.EINV_EinvoicePdf.Size = New System.Drawing.Size(51, 38)
        Me.EINV_EinvoicePdf.TabIndex = 59
        Me.EINV_EinvoicePdf.Text = "1"
        Me.ToolTip_ALL.SetToolTip(Me.EINV_EinvoicePdf, "Vehicle number of the transport vehicle.")
        '
        'EINV_QRCodeUrl
        '
        Me.EINV_QRCodeUrl.Location = New System.Drawing.Point(81, 25)
        Me.EINV_QRCodeUrl.Multiline = True
        Me.EINV_QRCodeUrl.Name = "EINV_QRCodeUrl"
        Me.EINV_QRCodeUrl.ReadOnly = True
        Me.EINV_QRCodeUrl.Size = New System.Drawing.Size(53, 34)
        Me.EINV_QRCodeUrl.TabIndex = 57
        Me.EINV_QRCodeUrl.Text = "1"
        Me.ToolTip_ALL.SetToolTip(Me.EINV_QRCodeUrl, "Vehicle number of the transport vehicle.")
        '
        'EINV_requestId
        '
        Me.EINV_requestId.Location = New System.Drawing.Point(123, 33)
        Me.EINV_requestId.Name = "EINV_requestId"
        Me.EINV_requestId.ReadOnly = True
        Me.EINV_requestId.Size = New System.Drawing.Size(199, 22)
        Me.EINV_requestId.TabIndex = 61
        Me.ToolTip_ALL.SetToolTip(Me.EINV_requestId, "Vehicle number of the transport vehicle.")
        '
        'EINV_EwbValidTill
        '
        Me.EINV_EwbValidTill.Location = New System.Drawing.Point(90, 246)
        Me.EINV_EwbValidTill.Name = "EINV_EwbValidTill"
        Me.EINV_EwbValidTill.ReadOnly = True
        Me.EINV_EwbValidTill.Size = New System.Drawing.Size(245, 22)
        Me.EINV_EwbValidTill.TabIndex = 55
        Me.ToolTip_ALL.SetToolTip(Me.EINV_EwbValidTill, "Vehicle number of the transport vehicle.")
        '
        'EINV_EwbDt
        '
        Me.EINV_EwbDt.AcceptsReturn = True
        Me.EINV_EwbDt.Location = New System.Drawing.Point(392, 210)
        Me.EINV_EwbDt.Name = "EINV_EwbDt"
        Me.EINV_EwbDt.Size = New System.Drawing.Size(181, 22)
        Me.EINV_EwbDt.TabIndex = 53
        Me.ToolTip_ALL.SetToolTip(Me.EINV_EwbDt, "Vehicle number of the transport vehicle.")
        '
        'EINV_EwbNo
        '
        Me.EINV_EwbNo.Location = New System.Drawing.Point(90, 210)
        Me.EINV_EwbNo.Name = "EINV_EwbNo"
        Me.EINV_EwbNo.ReadOnly = True
        Me.EINV_EwbNo.Size = New System.Drawing.Size(244, 22)
        Me.EINV_EwbNo.TabIndex = 51
        Me.ToolTip_ALL.SetToolTip(Me.EINV_EwbNo, "Vehicle number of the transport vehicle.")
        '
        'EINV_AckDt
        '
        Me.EINV_AckDt.Location = New System.Drawing.Point(392, 179)
        Me.EINV_AckDt.Name = "EINV_AckDt"
        Me.EINV_AckDt.ReadOnly = True
        Me.EINV_AckDt.Size = New System.Drawing.Size(181, 22)
        Me.EINV_AckDt.TabIndex = 49
        Me.ToolTip_ALL.SetToolTip(Me.EINV_AckDt, "Vehicle number of the transport vehicle.")
        '
        'EINV_AckNo
        '
        Me.EINV_AckNo.Location = New System.Drawing.Point(89, 179)
        Me.EINV_AckNo.Name = "EINV_AckNo"
        Me.EINV_AckNo.ReadOnly = True
        Me.EINV_AckNo.Size = New System.Drawing.Size(245, 22)
        Me.EINV_AckNo.TabIndex = 47
        Me.ToolTip_ALL.SetToolTip(Me.EINV_AckNo, "Vehicle number of the transport vehicle.")
        '
        'EwInv_vehicle_type
        '
        Me.EwInv_vehicle_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EwInv_vehicle_type.FormattingEnabled = True
        Me.EwInv_vehicle_type.Items.AddRange(New Object() {"O", "R"})
        Me.EwInv_vehicle_type.Location = New System.Drawing.Point(377, 170)
        Me.EwInv_vehicle_type.Name = "EwInv_vehicle_type"
        Me.EwInv_vehicle_type.Size = New System.Drawing.Size(57, 28)
        Me.EwInv_vehicle_type.TabIndex = 49
        Me.EwInv_vehicle_type.Text = "R"
        Me.ToolTip_ALL.SetToolTip(Me.EwInv_vehicle_type, "vehicleType whether ""O (Over Dimensional Cargo)"" or ""R (Regular)"". Based on this, " &
        "validity of E-waybill is determined.")
        '
        'EwInv_vehicle_number
        '
        Me.EwInv_vehicle_number.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.EwInv_vehicle_number.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EwInv_vehicle_number.Location = New System.Drawing.Point(199, 209)
        Me.EwInv_vehicle_number.Name = "EwInv_vehicle_number"
        Me.EwInv_vehicle_number.Size = New System.Drawing.Size(150, 26)
        Me.EwInv_vehicle_number.TabIndex = 45
        Me.ToolTip_ALL.SetToolTip(Me.EwInv_vehicle_number, "Vehicle number of the transport vehicle.")
        '
        'cancel_reason_No_TB
        '
        Me.cancel_reason_No_TB.Location = New System.Drawing.Point(118, 158)
        Me.cancel_reason_No_TB.MaxLength = 7
        Me.cancel_reason_No_TB.Name = "cancel_reason_No_TB"
        Me.cancel_reason_No_TB.ReadOnly = True
        Me.cancel_reason_No_TB.Size = New System.Drawing.Size(48, 22)
        Me.cancel_reason_No_TB.TabIndex = 491
        Me.cancel_reason_No_TB.Text = "1"
        Me.ToolTip_ALL.SetToolTip(Me.cancel_reason_No_TB, "Vehicle number of the transport vehicle.")
        '
        'buy_location
        '
        Me.buy_location.Location = New System.Drawing.Point(87, 183)
        Me.buy_location.MaxLength = 50
        Me.buy_location.Name = "buy_location"
        Me.buy_location.Size = New System.Drawing.Size(119, 22)
        Me.buy_location.TabIndex = 19
        Me.ToolTip_ALL.SetToolTip(Me.buy_location, "City, Town, Village")
        '
        'buy_address2
        '
        Me.buy_address2.Location = New System.Drawing.Point(87, 140)
        Me.buy_address2.MaxLength = 100
        Me.buy_address2.Multiline = True
        Me.buy_address2.Name = "buy_address2"
        Me.buy_address2.Size = New System.Drawing.Size(376, 37)
        Me.buy_address2.TabIndex = 18
        Me.ToolTip_ALL.SetToolTip(Me.buy_address2, "Floor no., Name of the premises / building")
        '
        'buy_address1
        '
        Me.buy_address1.Location = New System.Drawing.Point(87, 95)
        Me.buy_address1.MaxLength = 100
        Me.buy_address1.Multiline = True
        Me.buy_address1.Name = "buy_address1"
        Me.buy_address1.Size = New System.Drawing.Size(376, 37)
        Me.buy_address1.TabIndex = 17
        Me.ToolTip_ALL.SetToolTip(Me.buy_address1, "Building / Flat no, Road / Street")
        '
        'seller_location
        '
        Me.seller_location.Location = New System.Drawing.Point(87, 183)
        Me.seller_location.MaxLength = 50
        Me.seller_location.Name = "seller_location"
    End Sub
End Class
