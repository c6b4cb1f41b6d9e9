Partial Class eInvoice
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.De_Print_M_DG_BG_Color.Items.AddRange(New Object() {"#000000", "#FFFFFF", "#00FFFFFF", "#B0171F", "#DC143C", "#FFB6C1", "#FFAEB9", "#EEA2AD", "#CD8C95", "#8B5F65", "#FFC0CB", "#FFB5C5", "#EEA9B8", "#CD919E", "#8B636C", "#DB7093", "#FF82AB", "#EE799F", "#CD6889", "#8B475D", "#FFF0F5", "#EEE0E5", "#CDC1C5", "#8B8386", "#FF3E96", "#EE3A8C", "#CD3278", "#8B2252", "#FF69B4", "#FF6EB4", "#EE6AA7", "#CD6090", "#8B3A62", "#872657", "#FF1493", "#EE1289", "#CD1076", "#8B0A50", "#FF34B3", "#EE30A7", "#CD2990", "#8B1C62", "#C71585", "#D02090", "#DA70D6", "#FF83FA", "#EE7AE9", "#CD69C9", "#8B4789", "#D8BFD8", "#FFE1FF", "#EED2EE", "#CDB5CD", "#8B7B8B", "#FFBBFF", "#EEAEEE", "#CD96CD", "#8B668B", "#DDA0DD", "#EE82EE", "#FF00FF", "#EE00EE", "#CD00CD", "#8B008B", "#800080", "#BA55D3", "#E066FF", "#D15FEE", "#B452CD", "#7A378B", "#9400D3", "#9932CC", "#BF3EFF", "#B23AEE", "#9A32CD", "#68228B", "#4B0082", "#8A2BE2", "#9B30FF", "#912CEE", "#7D26CD", "#551A8B", "#9370DB", "#AB82FF", "#9F79EE", "#8968CD", "#5D478B", "#483D8B", "#8470FF", "#7B68EE", "#6A5ACD", "#836FFF", "#7A67EE", "#6959CD", "#473C8B", "#F8F8FF", "#E6E6FA", "#0000FF", "#0000EE", "#0000CD", "#00008B", "#000080", "#191970", "#3D59AB", "#4169E1", "#4876FF", "#436EEE", "#3A5FCD", "#27408B", "#6495ED", "#B0C4DE", "#CAE1FF", "#BCD2EE", "#A2B5CD", "#6E7B8B", "#778899", "#708090", "#C6E2FF", "#B9D3EE", "#9FB6CD", "#6C7B8B", "#1E90FF", "#1C86EE", "#1874CD", "#104E8B", "#F0F8FF", "#4682B4", "#63B8FF", "#5CACEE", "#4F94CD", "#36648B", "#87CEFA", "#B0E2FF", "#A4D3EE", "#8DB6CD", "#607B8B", "#87CEFF", "#7EC0EE", "#6CA6CD", "#4A708B", "#87CEEB", "#00BFFF", "#00B2EE", "#009ACD", "#00688B", "#33A1C9", "#ADD8E6", "#BFEFFF", "#B2DFEE", "#9AC0CD", "#68838B", "#B0E0E6", "#98F5FF", "#8EE5EE", "#7AC5CD", "#53868B", "#00F5FF", "#00E5EE", "#00C5CD", "#00868B", "#5F9EA0", "#00CED1", "#F0FFFF", "#E0EEEE", "#C1CDCD", "#838B8B", "#E0FFFF", "#D1EEEE", "#B4CDCD", "#7A8B8B", "#BBFFFF", "#AEEEEE", "#96CDCD", "#668B8B", "#2F4F4F", "#97FFFF", "#8DEEEE", "#79CDCD", "#528B8B", "#00FFFF", "#00EEEE", "#00CDCD", "#008B8B", "#008080", "#48D1CC", "#20B2AA", "#03A89E", "#40E0D0", "#808A87", "#00C78C", "#7FFFD4", "#76EEC6", "#66CDAA", "#458B74", "#00FA9A", "#F5FFFA", "#00FF7F", "#00EE76", "#00CD66", "#008B45", "#3CB371", "#54FF9F", "#4EEE94", "#43CD80", "#2E8B57", "#00C957", "#BDFCC9", "#3D9140", "#F0FFF0", "#E0EEE0", "#C1CDC1", "#838B83", "#8FBC8F", "#C1FFC1", "#B4EEB4", "#9BCD9B", "#698B69", "#98FB98", "#9AFF9A", "#90EE90", "#7CCD7C", "#548B54", "#32CD32", "#228B22", "#00FF00", "#00EE00", "#00CD00", "#008B00", "#008000", "#006400", "#308014", "#7CFC00", "#7FFF00", "#76EE00", "#66CD00", "#458B00", "#ADFF2F", "#CAFF70", "#BCEE68", "#A2CD5A", "#6E8B3D", "#556B2F", "#6B8E23", "#C0FF3E", "#B3EE3A", "#9ACD32", "#698B22", "#FFFFF0", "#EEEEE0", "#CDCDC1", "#8B8B83", "#F5F5DC", "#FFFFE0", "#EEEED1", "#CDCDB4", "#8B8B7A", "#FAFAD2", "#FFFF00", "#EEEE00", "#CDCD00", "#8B8B00", "#808069", "#808000", "#BDB76B", "#FFF68F", "#EEE685", "#CDC673", "#8B864E", "#F0E68C", "#EEE8AA", "#FFFACD", "#EEE9BF", "#CDC9A5", "#8B8970", "#FFEC8B", "#EEDC82", "#CDBE70", "#8B814C", "#E3CF57", "#FFD700", "#EEC900", "#CDAD00", "#8B7500", "#FFF8DC", "#EEE8CD", "#CDC8B1", "#8B8878", "#DAA520", "#FFC125", "#EEB422", "#CD9B1D", "#8B6914", "#B8860B", "#FFB90F", "#EEAD0E", "#CD950C", "#8B6508", "#FFA500", "#EE9A00", "#CD8500", "#8B5A00", "#FFFAF0", "#FDF5E6", "#F5DEB3", "#FFE7BA", "#EED8AE", "#CDBA96", "#8B7E66", "#FFE4B5", "#FFEFD5", "#FFEBCD", "#FFDEAD", "#EECFA1", "#CDB38B", "#8B795E", "#FCE6C9", "#D2B48C", "#9C661F", "#FF9912", "#FAEBD7", "#FFEFDB", "#EEDFCC", "#CDC0B0", "#8B8378", "#DEB887", "#FFD39B", "#EEC591", "#CDAA7D", "#8B7355", "#FFE4C4", "#EED5B7", "#CDB79E", "#8B7D6B", "#E3A869", "#ED9121", "#FF8C00", "#FF7F00", "#EE7600", "#CD6600", "#8B4500", "#FF8000", "#FFA54F", "#EE9A49", "#CD853F", "#8B5A2B", "#FAF0E6", "#FFDAB9", "#EECBAD", "#CDAF95", "#8B7765", "#FFF5EE", "#EEE5DE", "#CDC5BF", "#8B8682", "#F4A460", "#C76114", "#D2691E", "#FF7F24", "#EE7621", "#CD661D", "#8B4513", "#292421", "#FF7D40", "#FF6103", "#8A360F", "#A0522D", "#FF8247", "#EE7942", "#CD6839", "#8B4726", "#FFA07A", "#EE9572", "#CD8162", "#8B5742", "#FF7F50", "#FF4500", "#EE4000", "#CD3700", "#8B2500", "#5E2612", "#E9967A", "#FF8C69", "#EE8262", "#CD7054", "#8B4C39", "#FF7256", "#EE6A50", "#CD5B45", "#8B3E2F", "#8A3324", "#FF6347", "#EE5C42", "#CD4F39", "#8B3626", "#FA8072", "#FFE4E1", "#EED5D2", "#CDB7B5", "#8B7D7B", "#FFFAFA", "#EEE9E9", "#CDC9C9", "#8B8989", "#BC8F8F", "#FFC1C1", "#EEB4B4", "#CD9B9B", "#8B6969", "#F08080", "#CD5C5C", "#FF6A6A", "#EE6363", "#8B3A3A", "#CD5555", "#A52A2A", "#FF4040", "#EE3B3B", "#CD3333", "#8B2323", "#B22222", "#FF3030", "#EE2C2C", "#CD2626", "#8B1A1A", "#FF0000", "#EE0000", "#CD0000", "#8B0000", "#800000", "#8E388E", "#7171C6", "#7D9EC0", "#388E8E", "#71C671", "#8E8E38", "#C5C1AA", "#C67171", "#555555", "#1E1E1E", "#282828", "#515151", "#5B5B5B", "#848484", "#8E8E8E", "#AAAAAA", "#B7B7B7", "#C1C1C1", "#EAEAEA", "#F4F4F4", "#FFFFFF", "#F5F5F5", "#DCDCDC", "#D3D3D3", "#C0C0C0", "#A9A9A9", "#808080", "#696969", "#000000", "#FCFCFC", "#FAFAFA", "#F7F7F7", "#F5F5F5", "#F2F2F2", "#F0F0F0", "#EDEDED", "#EBEBEB", "#E8E8E8", "#E5E5E5", "#E3E3E3", "#E0E0E0", "#DEDEDE", "#DBDBDB", "#D9D9D9", "#D6D6D6", "#D4D4D4", "#D1D1D1", "#CFCFCF", "#CCCCCC", "#C9C9C9", "#C7C7C7", "#C4C4C4", "#C2C2C2", "#BFBFBF", "#BDBDBD", "#BABABA", "#B8B8B8", "#B5B5B5", "#B3B3B3", "#B0B0B0", "#ADADAD", "#ABABAB", "#A8A8A8", "#A6A6A6", "#A3A3A3", "#A1A1A1", "#9E9E9E", "#9C9C9C", "#999999", "#969696", "#949494", "#919191", "#8F8F8F", "#8C8C8C", "#8A8A8A", "#878787", "#858585", "#828282", "#7F7F7F", "#7D7D7D", "#7A7A7A", "#787878", "#757575", "#737373", "#707070", "#6E6E6E", "#6B6B6B", "#696969", "#666666", "#636363", "#616161", "#5E5E5E", "#5C5C5C", "#595959", "#575757", "#545454", "#525252", "#4F4F4F", "#4D4D4D", "#4A4A4A", "#474747", "#454545", "#424242", "#404040", "#3D3D3D", "#3B3B3B", "#383838", "#363636", "#333333", "#303030", "#2E2E2E", "#2B2B2B", "#292929", "#262626", "#242424", "#212121", "#1F1F1F", "#1C1C1C", "#1A1A1A", "#171717", "#141414", "#121212", "#0F0F0F", "#0D0D0D", "#0A0A0A", "#080808", "#050505", "#030303"})
        Me.De_Print_M_DG_BG_Color.Name = "De_Print_M_DG_BG_Color"
        Me.De_Print_M_DG_BG_Color.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Print_M_DG_BG_Color.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Print_M_DG_BG_Color.Width = 80
        '
        'De_Print_M_DG_Alignment
        '
        Me.De_Print_M_DG_Alignment.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.De_Print_M_DG_Alignment.HeaderText = "Alignment"
        Me.De_Print_M_DG_Alignment.Items.AddRange(New Object() {"Center", "Far", "Near"})
        Me.De_Print_M_DG_Alignment.Name = "De_Print_M_DG_Alignment"
        Me.De_Print_M_DG_Alignment.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Print_M_DG_Alignment.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Print_M_DG_Alignment.ToolTipText = "Center / Left / Right"
        Me.De_Print_M_DG_Alignment.Width = 50
        '
        'De_Print_M_DG_RowAdj
        '
        Me.De_Print_M_DG_RowAdj.HeaderText = "Row Adjust"
        Me.De_Print_M_DG_RowAdj.Name = "De_Print_M_DG_RowAdj"
        Me.De_Print_M_DG_RowAdj.ToolTipText = "Used for Consolidate Tax / Additional Charge"
        Me.De_Print_M_DG_RowAdj.Width = 40
        '
        'De_Area
        '
        Me.De_Area.HeaderText = "Area"
        Me.De_Area.Items.AddRange(New Object() {"", "Header_1", "Header_2", "Middle_1", "Middle_2", "Footer_1", "Footer_2"})
        Me.De_Area.Name = "De_Area"
        Me.De_Area.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Area.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Area.Width = 75
        '
        'De_Addl
        '
        Me.De_Addl.HeaderText = "AddL"
        Me.De_Addl.Name = "De_Addl"
        '
        'De_Print_M_DG_SL
        '
        Me.De_Print_M_DG_SL.HeaderText = "Sort"
        Me.De_Print_M_DG_SL.Name = "De_Print_M_DG_SL"
        Me.De_Print_M_DG_SL.Width = 40
        '
        'Print_VC_Details_ListBox
        '
        Me.Print_VC_Details_ListBox.BackColor = System.Drawing.Color.Yellow
        Me.Print_VC_Details_ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print_VC_Details_ListBox.FormattingEnabled = True
        Me.Print_VC_Details_ListBox.ItemHeight = 18
        Me.Print_VC_Details_ListBox.Location = New System.Drawing.Point(544, 18)
        Me.Print_VC_Details_ListBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Print_VC_Details_ListBox.Name = "Print_VC_Details_ListBox"
        Me.Print_VC_Details_ListBox.Size = New System.Drawing.Size(295, 292)
        Me.Print_VC_Details_ListBox.TabIndex = 362
        '
        'Print_DOC_Details_ListBox
        '
        Me.Print_DOC_Details_ListBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Print_DOC_Details_ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print_DOC_Details_ListBox.FormattingEnabled = True
        Me.Print_DOC_Details_ListBox.ItemHeight = 18
        Me.Print_DOC_Details_ListBox.Location = New System.Drawing.Point(544, 63)
        Me.Print_DOC_Details_ListBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Print_DOC_Details_ListBox.Name = "Print_DOC_Details_ListBox"
        Me.Print_DOC_Details_ListBox.Size = New System.Drawing.Size(292, 292)
        Me.Print_DOC_Details_ListBox.TabIndex = 363
        '
        'Print_TabPage2
        '
        Me.Print_TabPage2.Controls.Add(Me.De_Itm_Pr_DataGridView)
        Me.Print_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.Print_TabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.Print_TabPage2.Name = "Print_TabPage2"
        Me.Print_TabPage2.Padding = New System.Windows.Forms.Padding(4)
        Me.Print_TabPage2.Size = New System.Drawing.Size(863, 514)
        Me.Print_TabPage2.TabIndex = 1
        Me.Print_TabPage2.Text = "Items / Product Data"
        Me.Print_TabPage2.UseVisualStyleBackColor = True
        '
        'De_Itm_Pr_DataGridView
        '
        Me.De_Itm_Pr_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_Itm_Pr_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.De_Itm_Pr_PrintYesNo, Me.De_Itm_Pr_MainName, Me.De_Itm_Pr_Method, Me.De_Itm_Pr_DataCalculate, Me.De_Itm_Pr_Priority, Me.De_Itm_Pr_Display, Me.De_Itm_Pr_X, Me.De_Itm_Pr_W, Me.De_Itm_Pr_H, Me.De_Itm_Pr_FontSize, Me.De_Itm_Pr_FontName, Me.De_Itm_Pr_FontStyle, Me.De_Itm_Pr_FontColor, Me.De_Itm_Pr_Alignment, Me.De_Itm_Pr_PreText, Me.De_Itm_Pr_DC_01, Me.De_Itm_Pr_ADC_01, Me.De_Itm_Pr_Mid_01, Me.De_Itm_Pr_DC_02, Me.De_Itm_Pr_ADC_02, Me.De_Itm_Pr_Mid_02, Me.De_Itm_Pr_DC_03, Me.De_Itm_Pr_ADC_03, Me.De_Itm_Pr_Mid_03, Me.De_Itm_Pr_DC_04, Me.De_Itm_Pr_ADC_04, Me.De_Itm_Pr_Mid_04, Me.De_Itm_Pr_DC_05, Me.De_Itm_Pr_PostText})
        Me.De_Itm_Pr_DataGridView.Location = New System.Drawing.Point(-4, 0)
        Me.De_Itm_Pr_DataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Itm_Pr_DataGridView.Name = "De_Itm_Pr_DataGridView"
        Me.De_Itm_Pr_DataGridView.RowTemplate.Height = 24
        Me.De_Itm_Pr_DataGridView.Size = New System.Drawing.Size(1201, 234)
        Me.De_Itm_Pr_DataGridView.TabIndex = 318
        '
        'De_Itm_Pr_PrintYesNo
        '
        Me.De_Itm_Pr_PrintYesNo.HeaderText = "Print"
        Me.De_Itm_Pr_PrintYesNo.Items.AddRange(New Object() {"YES", "No"})
        Me.De_Itm_Pr_PrintYesNo.Name = "De_Itm_Pr_PrintYesNo"
        Me.De_Itm_Pr_PrintYesNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Itm_Pr_PrintYesNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'De_Itm_Pr_MainName
        '
        Me.De_Itm_Pr_MainName.HeaderText = "MName"
        Me.De_Itm_Pr_MainName.Name = "De_Itm_Pr_MainName"
        '
        'De_Itm_Pr_Method
        '
        Me.De_Itm_Pr_Method.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.De_Itm_Pr_Method.HeaderText = "Method"
        Me.De_Itm_Pr_Method.Items.AddRange(New Object() {"ALL", "M01", "M02", "M03", "M04"})
        Me.De_Itm_Pr_Method.Name = "De_Itm_Pr_Method"
        Me.De_Itm_Pr_Method.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Itm_Pr_Method.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'De_Itm_Pr_DataCalculate
        '
        Me.De_Itm_Pr_DataCalculate.HeaderText = "Type"
        Me.De_Itm_Pr_DataCalculate.Items.AddRange(New Object() {"DATA", "Formula", "Aligned DATA", "AutoSerialNo", "DATA_Rd_0", "Formula_Rd_0", "DATA_Rd_2", "Formula_Rd_2", "DATA_Rd-###,###", "DATA_Rd-#####.##", "SMRT_Rd-#####.##", "DATA_Rd-###,###.##", "DATA_Rd-#####.###", "IN_#,##0.00", "IN_#,##0", "GST_Tax_Header", "mm/yy", "Text", "Gross/Discount", "GrossDiscount/Price", "SumTax123", "SumTaxAmount123", "IF-IGST-ELSE-SGST", "IF-IGST-ELSE-CGST", "IF-IGST-PER-ELSE-SGST", "IF-IGST-PER-ELSE-CGST", "Multi_Items_WithColName", "Multi_Items", "FFTT"})
        Me.De_Itm_Pr_DataCalculate.Name = "De_Itm_Pr_DataCalculate"
        Me.De_Itm_Pr_DataCalculate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Itm_Pr_DataCalculate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Itm_Pr_DataCalculate.Width = 80
        '
        'De_Itm_Pr_Priority
        '
        Me.De_Itm_Pr_Priority.HeaderText = "List"
        Me.De_Itm_Pr_Priority.Name = "De_Itm_Pr_Priority"
        Me.De_Itm_Pr_Priority.Width = 50
        '
        'De_Itm_Pr_Display
        '
        Me.De_Itm_Pr_Display.HeaderText = "Display"
        Me.De_Itm_Pr_Display.Name = "De_Itm_Pr_Display"
        '
        'De_Itm_Pr_X
        '
        Me.De_Itm_Pr_X.HeaderText = "X"
        Me.De_Itm_Pr_X.Name = "De_Itm_Pr_X"
        Me.De_Itm_Pr_X.Width = 40
        '
        'De_Itm_Pr_W
        '
        Me.De_Itm_Pr_W.HeaderText = "W"
        Me.De_Itm_Pr_W.Name = "De_Itm_Pr_W"
        Me.De_Itm_Pr_W.Width = 40
        '
        'De_Itm_Pr_H
        '
        Me.De_Itm_Pr_H.HeaderText = "H"
        Me.De_Itm_Pr_H.Name = "De_Itm_Pr_H"
        Me.De_Itm_Pr_H.Width = 40
        '
        'De_Itm_Pr_FontSize
        '
        Me.De_Itm_Pr_FontSize.HeaderText = "F_Size"
        Me.De_Itm_Pr_FontSize.Name = "De_Itm_Pr_FontSize"
        Me.De_Itm_Pr_FontSize.Width = 40
        '
        'De_Itm_Pr_FontName
        '
        Me.De_Itm_Pr_FontName.HeaderText = "FontName"
        Me.De_Itm_Pr_FontName.Name = "De_Itm_Pr_FontName"
        Me.De_Itm_Pr_FontName.Width = 75
        '
        'De_Itm_Pr_FontStyle
        '
        Me.De_Itm_Pr_FontStyle.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.De_Itm_Pr_FontStyle.HeaderText = "F_Style"
        Me.De_Itm_Pr_FontStyle.Items.AddRange(New Object() {"Bold", "Regular", "Italic", "Strikeout", "Underline"})
        Me.De_Itm_Pr_FontStyle.Name = "De_Itm_Pr_FontStyle"
        Me.De_Itm_Pr_FontStyle.Width = 75
        '
        'De_Itm_Pr_FontColor
        '
        Me.De_Itm_Pr_FontColor.HeaderText = "F_Color"
        Me.De_Itm_Pr_FontColor.Items.AddRange(New Object() {"#000000", "#FFFFFF", "#B0171F", "#DC143C", "#FFB6C1", "#FFAEB9", "#EEA2AD", "#CD8C95", "#8B5F65", "#FFC0CB", "#FFB5C5", "#EEA9B8", "#CD919E", "#8B636C", "#DB7093", "#FF82AB", "#EE799F", "#CD6889", "#8B475D", "#FFF0F5", "#EEE0E5", "#CDC1C5", "#8B8386", "#FF3E96", "#EE3A8C", "#CD3278", "#8B2252", "#FF69B4", "#FF6EB4", "#EE6AA7", "#CD6090", "#8B3A62", "#872657", "#FF1493", "#EE1289", "#CD1076", "#8B0A50", "#FF34B3", "#EE30A7", "#CD2990", "#8B1C62", "#C71585", "#D02090", "#DA70D6", "#FF83FA", "#EE7AE9", "#CD69C9", "#8B4789", "#D8BFD8", "#FFE1FF", "#EED2EE", "#CDB5CD", "#8B7B8B", "#FFBBFF", "#EEAEEE", "#CD96CD", "#8B668B", "#DDA0DD", "#EE82EE", "#FF00FF", "#EE00EE", "#CD00CD", "#8B008B", "#800080", "#BA55D3", "#E066FF", "#D15FEE", "#B452CD", "#7A378B", "#9400D3", "#9932CC", "#BF3EFF", "#B23AEE", "#9A32CD", "#68228B", "#4B0082", "#8A2BE2", "#9B30FF", "#912CEE", "#7D26CD", "#551A8B", "#9370DB", "#AB82FF", "#9F79EE", "#8968CD", "#5D478B", "#483D8B", "#8470FF", "#7B68EE", "#6A5ACD", "#836FFF", "#7A67EE", "#6959CD", "#473C8B", "#F8F8FF", "#E6E6FA", "#0000FF", "#0000EE", "#0000CD", "#00008B", "#000080", "#191970", "#3D59AB", "#4169E1", "#4876FF", "#436EEE", "#3A5FCD", "#27408B", "#6495ED", "#B0C4DE", "#CAE1FF", "#BCD2EE", "#A2B5CD", "#6E7B8B", "#778899", "#708090", "#C6E2FF", "#B9D3EE", "#9FB6CD", "#6C7B8B", "#1E90FF", "#1C86EE", "#1874CD", "#104E8B", "#F0F8FF", "#4682B4", "#63B8FF", "#5CACEE", "#4F94CD", "#36648B", "#87CEFA", "#B0E2FF", "#A4D3EE", "#8DB6CD", "#607B8B", "#87CEFF", "#7EC0EE", "#6CA6CD", "#4A708B", "#87CEEB", "#00BFFF", "#00B2EE", "#009ACD", "#00688B", "#33A1C9", "#ADD8E6", "#BFEFFF", "#B2DFEE", "#9AC0CD", "#68838B", "#B0E0E6", "#98F5FF", "#8EE5EE", "#7AC5CD", "#53868B", "#00F5FF", "#00E5EE", "#00C5CD", "#00868B", "#5F9EA0", "#00CED1", "#F0FFFF", "#E0EEEE", "#C1CDCD", "#838B8B", "#E0FFFF", "#D1EEEE", "#B4CDCD", "#7A8B8B", "#BBFFFF", "#AEEEEE", "#96CDCD", "#668B8B", "#2F4F4F", "#97FFFF", "#8DEEEE", "#79CDCD", "#528B8B", "#00FFFF", "#00EEEE", "#00CDCD", "#008B8B", "#008080", "#48D1CC", "#20B2AA", "#03A89E", "#40E0D0", "#808A87", "#00C78C", "#7FFFD4", "#76EEC6", "#66CDAA", "#458B74", "#00FA9A", "#F5FFFA", "#00FF7F", "#00EE76", "#00CD66", "#008B45", "#3CB371", "#54FF9F", "#4EEE94", "#43CD80", "#2E8B57", "#00C957", "#BDFCC9", "#3D9140", "#F0FFF0", "#E0EEE0", "#C1CDC1", "#838B83", "#8FBC8F", "#C1FFC1", "#B4EEB4", "#9BCD9B", "#698B69", "#98FB98", "#9AFF9A", "#90EE90", "#7CCD7C", "#548B54", "#32CD32", "#228B22", "#00FF00", "#00EE00", "#00CD00", "#008B00", "#008000", "#006400", "#308014", "#7CFC00", "#7FFF00", "#76EE00", "#66CD00", "#458B00", "#ADFF2F", "#CAFF70", "#BCEE68", "#A2CD5A", "#6E8B3D", "#556B2F", "#6B8E23", "#C0FF3E", "#B3EE3A", "#9ACD32", "#698B22", "#FFFFF0", "#EEEEE0", "#CDCDC1", "#8B8B83", "#F5F5DC", "#FFFFE0", "#EEEED1", "#CDCDB4", "#8B8B7A", "#FAFAD2", "#FFFF00", "#EEEE00", "#CDCD00", "#8B8B00", "#808069", "#808000", "#BDB76B", "#FFF68F", "#EEE685", "#CDC673", "#8B864E", "#F0E68C", "#EEE8AA", "#FFFACD", "#EEE9BF", "#CDC9A5", "#8B8970", "#FFEC8B", "#EEDC82", "#CDBE70", "#8B814C", "#E3CF57", "#FFD700", "#EEC900", "#CDAD00", "#8B7500", "#FFF8DC", "#EEE8CD", "#CDC8B1", "#8B8878", "#DAA520", "#FFC125", "#EEB422", "#CD9B1D", "#8B6914", "#B8860B", "#FFB90F", "#EEAD0E", "#CD950C", "#8B6508", "#FFA500", "#EE9A00", "#CD8500", "#8B5A00", "#FFFAF0", "#FDF5E6", "#F5DEB3", "#FFE7BA", "#EED8AE", "#CDBA96", "#8B7E66", "#FFE4B5", "#FFEFD5", "#FFEBCD", "#FFDEAD", "#EECFA1", "#CDB38B", "#8B795E", "#FCE6C9", "#D2B48C", "#9C661F", "#FF9912", "#FAEBD7", "#FFEFDB", "#EEDFCC", "#CDC0B0", "#8B8378", "#DEB887", "#FFD39B", "#EEC591", "#CDAA7D", "#8B7355", "#FFE4C4", "#EED5B7", "#CDB79E", "#8B7D6B", "#E3A869", "#ED9121", "#FF8C00", "#FF7F00", "#EE7600", "#CD6600", "#8B4500", "#FF8000", "#FFA54F", "#EE9A49", "#CD853F", "#8B5A2B", "#FAF0E6", "#FFDAB9", "#EECBAD", "#CDAF95", "#8B7765", "#FFF5EE", "#EEE5DE", "#CDC5BF", "#8B8682", "#F4A460", "#C76114", "#D2691E", "#FF7F24", "#EE7621", "#CD661D", "#8B4513", "#292421", "#FF7D40", "#FF6103", "#8A360F", "#A0522D", "#FF8247", "#EE7942", "#CD6839", "#8B4726", "#FFA07A", "#EE9572", "#CD8162", "#8B5742", "#FF7F50", "#FF4500", "#EE4000", "#CD3700", "#8B2500", "#5E2612", "#E9967A", "#FF8C69", "#EE8262", "#CD7054", "#8B4C39", "#FF7256", "#EE6A50", "#CD5B45", "#8B3E2F", "#8A3324", "#FF6347", "#EE5C42", "#CD4F39", "#8B3626", "#FA8072", "#FFE4E1", "#EED5D2", "#CDB7B5", "#8B7D7B", "#FFFAFA", "#EEE9E9", "#CDC9C9", "#8B8989", "#BC8F8F", "#FFC1C1", "#EEB4B4", "#CD9B9B", "#8B6969", "#F08080", "#CD5C5C", "#FF6A6A", "#EE6363", "#8B3A3A", "#CD5555", "#A52A2A", "#FF4040", "#EE3B3B", "#CD3333", "#8B2323", "#B22222", "#FF3030", "#EE2C2C", "#CD2626", "#8B1A1A", "#FF0000", "#EE0000", "#CD0000", "#8B0000", "#800000", "#8E388E", "#7171C6", "#7D9EC0", "#388E8E", "#71C671", "#8E8E38", "#C5C1AA", "#C67171", "#555555", "#1E1E1E", "#282828", "#515151", "#5B5B5B", "#848484", "#8E8E8E", "#AAAAAA", "#B7B7B7", "#C1C1C1", "#EAEAEA", "#F4F4F4", "#FFFFFF", "#F5F5F5", "#DCDCDC", "#D3D3D3", "#C0C0C0", "#A9A9A9", "#808080", "#696969", "#000000", "#FCFCFC", "#FAFAFA", "#F7F7F7", "#F5F5F5", "#F2F2F2", "#F0F0F0", "#EDEDED", "#EBEBEB", "#E8E8E8", "#E5E5E5", "#E3E3E3", "#E0E0E0", "#DEDEDE", "#DBDBDB", "#D9D9D9", "#D6D6D6", "#D4D4D4", "#D1D1D1", "#CFCFCF", "#CCCCCC", "#C9C9C9", "#C7C7C7", "#C4C4C4", "#C2C2C2", "#BFBFBF", "#BDBDBD", "#BABABA", "#B8B8B8", "#B5B5B5", "#B3B3B3", "#B0B0B0", "#ADADAD", "#ABABAB", "#A8A8A8", "#A6A6A6", "#A3A3A3", "#A1A1A1", "#9E9E9E", "#9C9C9C", "#999999", "#969696", "#949494", "#919191", "#8F8F8F", "#8C8C8C", "#8A8A8A", "#878787", "#858585", "#828282", "#7F7F7F", "#7D7D7D", "#7A7A7A", "#787878", "#757575", "#737373", "#707070", "#6E6E6E", "#6B6B6B", "#696969", "#666666", "#636363", "#616161", "#5E5E5E", "#5C5C5C", "#595959", "#575757", "#545454", "#525252", "#4F4F4F", "#4D4D4D", "#4A4A4A", "#474747", "#454545", "#424242", "#404040", "#3D3D3D", "#3B3B3B", "#383838", "#363636", "#333333", "#303030", "#2E2E2E", "#2B2B2B", "#292929", "#262626", "#242424", "#212121", "#1F1F1F", "#1C1C1C", "#1A1A1A", "#171717", "#141414", "#121212", "#0F0F0F", "#0D0D0D", "#0A0A0A", "#080808", "#050505", "#030303"})
        Me.De_Itm_Pr_FontColor.Name = "De_Itm_Pr_FontColor"
        Me.De_Itm_Pr_FontColor.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Itm_Pr_FontColor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Itm_Pr_FontColor.Width = 75
        '
        'De_Itm_Pr_Alignment
        '
        Me.De_Itm_Pr_Alignment.HeaderText = "Alignment"
        Me.De_Itm_Pr_Alignment.Items.AddRange(New Object() {"Center", "Far", "Near"})
        Me.De_Itm_Pr_Alignment.Name = "De_Itm_Pr_Alignment"
        Me.De_Itm_Pr_Alignment.Width = 70
        '
        'De_Itm_Pr_PreText
        '
        Me.De_Itm_Pr_PreText.HeaderText = "PreText"
        Me.De_Itm_Pr_PreText.Name = "De_Itm_Pr_PreText"
        Me.De_Itm_Pr_PreText.Width = 60
        '
        'De_Itm_Pr_DC_01
        '
        Me.De_Itm_Pr_DC_01.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.De_Itm_Pr_DC_01.HeaderText = "Data"
        Me.De_Itm_Pr_DC_01.Name = "De_Itm_Pr_DC_01"
        '
        'De_Itm_Pr_ADC_01
        '
        Me.De_Itm_Pr_ADC_01.HeaderText = "IM"
        Me.De_Itm_Pr_ADC_01.Items.AddRange(New Object() {"", "Space", "Join", "Next-Line", "/", "+", "-", "*", ":", "()", "[]", " "})
        Me.De_Itm_Pr_ADC_01.Name = "De_Itm_Pr_ADC_01"
        Me.De_Itm_Pr_ADC_01.Width = 70
        '
        'De_Itm_Pr_Mid_01
        '
        Me.De_Itm_Pr_Mid_01.HeaderText = "Mid_Text"
        Me.De_Itm_Pr_Mid_01.Name = "De_Itm_Pr_Mid_01"
        Me.De_Itm_Pr_Mid_01.Width = 60
        '
        'De_Itm_Pr_DC_02
        '
        Me.De_Itm_Pr_DC_02.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.De_Itm_Pr_DC_02.HeaderText = "Data"
        Me.De_Itm_Pr_DC_02.Name = "De_Itm_Pr_DC_02"
        '
        'De_Itm_Pr_ADC_02
        '
        Me.De_Itm_Pr_ADC_02.HeaderText = "IM"
        Me.De_Itm_Pr_ADC_02.Items.AddRange(New Object() {"", "Space", "Join", "Next-Line", "/", "+", "-", "*", ":"})
        Me.De_Itm_Pr_ADC_02.Name = "De_Itm_Pr_ADC_02"
        Me.De_Itm_Pr_ADC_02.Width = 70
        '
        'De_Itm_Pr_Mid_02
        '
        Me.De_Itm_Pr_Mid_02.HeaderText = "Mid_Text"
        Me.De_Itm_Pr_Mid_02.Name = "De_Itm_Pr_Mid_02"
        Me.De_Itm_Pr_Mid_02.Width = 60
        '
        'De_Itm_Pr_DC_03
        '
        Me.De_Itm_Pr_DC_03.HeaderText = "Data"
        Me.De_Itm_Pr_DC_03.Name = "De_Itm_Pr_DC_03"
        '
        'De_Itm_Pr_ADC_03
        '
        Me.De_Itm_Pr_ADC_03.HeaderText = "IM"
        Me.De_Itm_Pr_ADC_03.Items.AddRange(New Object() {"", "Space", "Join", "Next-Line", "/", "+", "-", "*", ":"})
        Me.De_Itm_Pr_ADC_03.Name = "De_Itm_Pr_ADC_03"
        '
        'De_Itm_Pr_Mid_03
        '
        Me.De_Itm_Pr_Mid_03.HeaderText = "Mid_Text"
        Me.De_Itm_Pr_Mid_03.Name = "De_Itm_Pr_Mid_03"
        Me.De_Itm_Pr_Mid_03.Width = 60
        '
        'De_Itm_Pr_DC_04
        '
        Me.De_Itm_Pr_DC_04.HeaderText = "Data"
        Me.De_Itm_Pr_DC_04.Name = "De_Itm_Pr_DC_04"
        '
        'De_Itm_Pr_ADC_04
        '
        Me.De_Itm_Pr_ADC_04.HeaderText = "IM"
        Me.De_Itm_Pr_ADC_04.Items.AddRange(New Object() {"", "Space", "Join", "Next-Line", "/", "+", "-", "*", ":"})
        Me.De_Itm_Pr_ADC_04.Name = "De_Itm_Pr_ADC_04"
        Me.De_Itm_Pr_ADC_04.Width = 60
        '
        'De_Itm_Pr_Mid_04
        '
        Me.De_Itm_Pr_Mid_04.HeaderText = "Mid_Text"
        Me.De_Itm_Pr_Mid_04.Name = "De_Itm_Pr_Mid_04"
        Me.De_Itm_Pr_Mid_04.Width = 60
        '
        'De_Itm_Pr_DC_05
        '
        Me.De_Itm_Pr_DC_05.HeaderText = "Data"
        Me.De_Itm_Pr_DC_05.Name = "De_Itm_Pr_DC_05"
        '
        'De_Itm_Pr_PostText
        '
        Me.De_Itm_Pr_PostText.HeaderText = "PostText"
        Me.De_Itm_Pr_PostText.Name = "De_Itm_Pr_PostText"
        Me.De_Itm_Pr_PostText.Width = 60
        '
        'MPF_MainField
        '
        Me.MPF_MainField.FormattingEnabled = True
        Me.MPF_MainField.Location = New System.Drawing.Point(1077, 384)
        Me.MPF_MainField.Margin = New System.Windows.Forms.Padding(4)
        Me.MPF_MainField.Name = "MPF_MainField"
        Me.MPF_MainField.Size = New System.Drawing.Size(159, 95)
        Me.MPF_MainField.TabIndex = 341
        '
        'IMM_Main_01
        '
        Me.IMM_Main_01.FormattingEnabled = True
        Me.IMM_Main_01.Location = New System.Drawing.Point(1073, 269)
        Me.IMM_Main_01.Margin = New System.Windows.Forms.Padding(4)
        Me.IMM_Main_01.Name = "IMM_Main_01"
        Me.IMM_Main_01.Size = New System.Drawing.Size(159, 95)
        Me.IMM_Main_01.TabIndex = 340
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.Location = New System.Drawing.Point(471, 20)
        Me.Label272.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(62, 13)
        Me.Label272.TabIndex = 339
        Me.Label272.Text = "Default Val:"
        '
        'DefaultVal_CB
        '
        Me.DefaultVal_CB.FormattingEnabled = True
        Me.DefaultVal_CB.Items.AddRange(New Object() {"%MULTILINE%", "%Today%"})
        Me.DefaultVal_CB.Location = New System.Drawing.Point(563, 12)
        Me.DefaultVal_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.DefaultVal_CB.Name = "DefaultVal_CB"
        Me.DefaultVal_CB.Size = New System.Drawing.Size(213, 21)
        Me.DefaultVal_CB.TabIndex = 338
        '
        'Main_Color_ListBox1
        '
        Me.Main_Color_ListBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.Main_Color_ListBox1.FormattingEnabled = True
        Me.Main_Color_ListBox1.ItemHeight = 15
        Me.Main_Color_ListBox1.Items.AddRange(New Object() {"#B0171F", "#DC143C", "#FFB6C1", "#FFAEB9", "#EEA2AD", "#CD8C95", "#8B5F65", "#FFC0CB", "#FFB5C5", "#EEA9B8", "#CD919E", "#8B636C", "#DB7093", "#FF82AB", "#EE799F", "#CD6889", "#8B475D", "#FFF0F5", "#EEE0E5", "#CDC1C5", "#8B8386", "#FF3E96", "#EE3A8C", "#CD3278", "#8B2252", "#FF69B4", "#FF6EB4", "#EE6AA7", "#CD6090", "#8B3A62", "#872657", "#FF1493", "#EE1289", "#CD1076", "#8B0A50", "#FF34B3", "#EE30A7", "#CD2990", "#8B1C62", "#C71585", "#D02090", "#DA70D6", "#FF83FA", "#EE7AE9", "#CD69C9", "#8B4789", "#D8BFD8", "#FFE1FF", "#EED2EE", "#CDB5CD", "#8B7B8B", "#FFBBFF", "#EEAEEE", "#CD96CD", "#8B668B", "#DDA0DD", "#EE82EE", "#FF00FF", "#EE00EE", "#CD00CD", "#8B008B", "#800080", "#BA55D3", "#E066FF", "#D15FEE", "#B452CD", "#7A378B", "#9400D3", "#9932CC", "#BF3EFF", "#B23AEE", "#9A32CD", "#68228B", "#4B0082", "#8A2BE2", "#9B30FF", "#912CEE", "#7D26CD", "#551A8B", "#9370DB", "#AB82FF", "#9F79EE", "#8968CD", "#5D478B", "#483D8B", "#8470FF", "#7B68EE", "#6A5ACD", "#836FFF", "#7A67EE", "#6959CD", "#473C8B", "#F8F8FF", "#E6E6FA", "#0000FF", "#0000EE", "#0000CD", "#00008B", "#000080", "#191970", "#3D59AB", "#4169E1", "#4876FF", "#436EEE", "#3A5FCD", "#27408B", "#6495ED", "#B0C4DE", "#CAE1FF", "#BCD2EE", "#A2B5CD", "#6E7B8B", "#778899", "#708090", "#C6E2FF", "#B9D3EE", "#9FB6CD", "#6C7B8B", "#1E90FF", "#1C86EE", "#1874CD", "#104E8B", "#F0F8FF", "#4682B4", "#63B8FF", "#5CACEE", "#4F94CD", "#36648B", "#87CEFA", "#B0E2FF", "#A4D3EE", "#8DB6CD", "#607B8B", "#87CEFF", "#7EC0EE", "#6CA6CD", "#4A708B", "#87CEEB", "#00BFFF", "#00B2EE", "#009ACD", "#00688B", "#33A1C9", "#ADD8E6", "#BFEFFF", "#B2DFEE", "#9AC0CD", "#68838B", "#B0E0E6", "#98F5FF", "#8EE5EE", "#7AC5CD", "#53868B", "#00F5FF", "#00E5EE", "#00C5CD", "#00868B", "#5F9EA0", "#00CED1", "#F0FFFF", "#E0EEEE", "#C1CDCD", "#838B8B", "#E0FFFF", "#D1EEEE", "#B4CDCD", "#7A8B8B", "#BBFFFF", "#AEEEEE", "#96CDCD", "#668B8B", "#2F4F4F", "#97FFFF", "#8DEEEE", "#79CDCD", "#528B8B", "#00FFFF", "#00EEEE", "#00CDCD", "#008B8B", "#008080", "#48D1CC", "#20B2AA", "#03A89E", "#40E0D0", "#808A87", "#00C78C", "#7FFFD4", "#76EEC6", "#66CDAA", "#458B74", "#00FA9A", "#F5FFFA", "#00FF7F", "#00EE76", "#00CD66", "#008B45", "#3CB371", "#54FF9F", "#4EEE94", "#43CD80", "#2E8B57", "#00C957", "#BDFCC9", "#3D9140", "#F0FFF0", "#E0EEE0", "#C1CDC1", "#838B83", "#8FBC8F", "#C1FFC1", "#B4EEB4", "#9BCD9B", "#698B69", "#98FB98", "#9AFF9A", "#90EE90", "#7CCD7C", "#548B54", "#32CD32", "#228B22", "#00FF00", "#00EE00", "#00CD00", "#008B00", "#008000", "#006400", "#308014", "#7CFC00", "#7FFF00", "#76EE00", "#66CD00", "#458B00", "#ADFF2F", "#CAFF70", "#BCEE68", "#A2CD5A", "#6E8B3D", "#556B2F", "#6B8E23", "#C0FF3E", "#B3EE3A", "#9ACD32", "#698B22", "#FFFFF0", "#EEEEE0", "#CDCDC1", "#8B8B83", "#F5F5DC", "#FFFFE0", "#EEEED1", "#CDCDB4", "#8B8B7A", "#FAFAD2", "#FFFF00", "#EEEE00", "#CDCD00", "#8B8B00", "#808069", "#808000", "#BDB76B", "#FFF68F", "#EEE685", "#CDC673", "#8B864E", "#F0E68C", "#EEE8AA", "#FFFACD", "#EEE9BF", "#CDC9A5", "#8B8970", "#FFEC8B", "#EEDC82", "#CDBE70", "#8B814C", "#E3CF57", "#FFD700", "#EEC900", "#CDAD00", "#8B7500", "#FFF8DC", "#EEE8CD", "#CDC8B1", "#8B8878", "#DAA520", "#FFC125", "#EEB422", "#CD9B1D", "#8B6914", "#B8860B", "#FFB90F", "#EEAD0E", "#CD950C", "#8B6508", "#FFA500", "#EE9A00", "#CD8500", "#8B5A00", "#FFFAF0", "#FDF5E6", "#F5DEB3", "#FFE7BA", "#EED8AE", "#CDBA96", "#8B7E66", "#FFE4B5", "#FFEFD5", "#FFEBCD", "#FFDEAD", "#EECFA1", "#CDB38B", "#8B795E", "#FCE6C9", "#D2B48C", "#9C661F", "#FF9912", "#FAEBD7", "#FFEFDB", "#EEDFCC", "#CDC0B0", "#8B8378", "#DEB887", "#FFD39B", "#EEC591", "#CDAA7D", "#8B7355", "#FFE4C4", "#EED5B7", "#CDB79E", "#8B7D6B", "#E3A869", "#ED9121", "#FF8C00", "#FF7F00", "#EE7600", "#CD6600", "#8B4500", "#FF8000", "#FFA54F", "#EE9A49", "#CD853F", "#8B5A2B", "#FAF0E6", "#FFDAB9", "#EECBAD", "#CDAF95", "#8B7765", "#FFF5EE", "#EEE5DE", "#CDC5BF", "#8B8682", "#F4A460", "#C76114", "#D2691E", "#FF7F24", "#EE7621", "#CD661D", "#8B4513", "#292421", "#FF7D40", "#FF6103", "#8A360F", "#A0522D", "#FF8247", "#EE7942", "#CD6839", "#8B4726", "#FFA07A", "#EE9572", "#CD8162", "#8B5742", "#FF7F50", "#FF4500", "#EE4000", "#CD3700", "#8B2500", "#5E2612", "#E9967A", "#FF8C69", "#EE8262", "#CD7054", "#8B4C39", "#FF7256", "#EE6A50", "#CD5B45", "#8B3E2F", "#8A3324", "#FF6347", "#EE5C42", "#CD4F39", "#8B3626", "#FA8072", "#FFE4E1", "#EED5D2", "#CDB7B5", "#8B7D7B", "#FFFAFA", "#EEE9E9", "#CDC9C9", "#8B8989", "#BC8F8F", "#FFC1C1", "#EEB4B4", "#CD9B9B", "#8B6969", "#F08080", "#CD5C5C", "#FF6A6A", "#EE6363", "#8B3A3A", "#CD5555", "#A52A2A", "#FF4040", "#EE3B3B", "#CD3333", "#8B2323", "#B22222", "#FF3030", "#EE2C2C", "#CD2626", "#8B1A1A", "#FF0000", "#EE0000", "#CD0000", "#8B0000", "#800000", "#8E388E", "#7171C6", "#7D9EC0", "#388E8E", "#71C671", "#8E8E38", "#C5C1AA", "#C67171", "#555555", "#1E1E1E", "#282828", "#515151", "#5B5B5B", "#848484", "#8E8E8E", "#AAAAAA", "#B7B7B7", "#C1C1C1", "#EAEAEA", "#F4F4F4", "#FFFFFF", "#F5F5F5", "#DCDCDC", "#D3D3D3", "#C0C0C0", "#A9A9A9", "#808080", "#696969", "#000000", "#FCFCFC", "#FAFAFA", "#F7F7F7", "#F5F5F5", "#F2F2F2", "#F0F0F0", "#EDEDED", "#EBEBEB", "#E8E8E8", "#E5E5E5", "#E3E3E3", "#E0E0E0", "#DEDEDE", "#DBDBDB", "#D9D9D9", "#D6D6D6", "#D4D4D4", "#D1D1D1", "#CFCFCF", "#CCCCCC", "#C9C9C9", "#C7C7C7", "#C4C4C4", "#C2C2C2", "#BFBFBF", "#BDBDBD", "#BABABA", "#B8B8B8", "#B5B5B5", "#B3B3B3", "#B0B0B0", "#ADADAD", "#ABABAB", "#A8A8A8", "#A6A6A6", "#A3A3A3", "#A1A1A1", "#9E9E9E", "#9C9C9C", "#999999", "#969696", "#949494", "#919191", "#8F8F8F", "#8C8C8C", "#8A8A8A", "#878787", "#858585", "#828282", "#7F7F7F", "#7D7D7D", "#7A7A7A", "#787878", "#757575", "#737373", "#707070", "#6E6E6E", "#6B6B6B", "#696969", "#666666", "#636363", "#616161", "#5E5E5E", "#5C5C5C", "#595959", "#575757", "#545454", "#525252", "#4F4F4F", "#4D4D4D", "#4A4A4A", "#474747", "#454545", "#424242", "#404040", "#3D3D3D", "#3B3B3B", "#383838", "#363636", "#333333", "#303030", "#2E2E2E", "#2B2B2B", "#292929", "#262626", "#242424", "#212121", "#1F1F1F", "#1C1C1C", "#1A1A1A", "#171717", "#141414", "#121212", "#0F0F0F", "#0D0D0D", "#0A0A0A", "#080808", "#050505", "#030303"})
        Me.Main_Color_ListBox1.Location = New System.Drawing.Point(268, 17)
        Me.Main_Color_ListBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.Main_Color_ListBox1.Name = "Main_Color_ListBox1"
        Me.Main_Color_ListBox1.Size = New System.Drawing.Size(163, 22)
        Me.Main_Color_ListBox1.TabIndex = 336
        Me.Main_Color_ListBox1.Visible = False
        '
        'De_Main_BEnd_ListBox
        '
        Me.De_Main_BEnd_ListBox.BackColor = System.Drawing.Color.LightSeaGreen
        Me.De_Main_BEnd_ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Main_BEnd_ListBox.FormattingEnabled = True
        Me.De_Main_BEnd_ListBox.ItemHeight = 16
        Me.De_Main_BEnd_ListBox.Location = New System.Drawing.Point(1016, 66)
        Me.De_Main_BEnd_ListBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Main_BEnd_ListBox.Name = "De_Main_BEnd_ListBox"
        Me.De_Main_BEnd_ListBox.Size = New System.Drawing.Size(191, 196)
        Me.De_Main_BEnd_ListBox.TabIndex = 266
        '
        'De_Main_BEnd_SettingDG
        '
        Me.De_Main_BEnd_SettingDG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_Main_BEnd_SettingDG.Location = New System.Drawing.Point(833, 365)
        Me.De_Main_BEnd_SettingDG.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Main_BEnd_SettingDG.Name = "De_Main_BEnd_SettingDG"
        Me.De_Main_BEnd_SettingDG.Size = New System.Drawing.Size(228, 165)
        Me.De_Main_BEnd_SettingDG.TabIndex = 268
        '
        'Close_Button_De_Main_BEnd
        '
        Me.Close_Button_De_Main_BEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Close_Button_De_Main_BEnd.Location = New System.Drawing.Point(107, 13)
        Me.Close_Button_De_Main_BEnd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Close_Button_De_Main_BEnd.Name = "Close_Button_De_Main_BEnd"
        Me.Close_Button_De_Main_BEnd.Size = New System.Drawing.Size(84, 28)
        Me.Close_Button_De_Main_BEnd.TabIndex = 267
        Me.Close_Button_De_Main_BEnd.Tag = "New"
        Me.Close_Button_De_Main_BEnd.Text = "Close"
        Me.Close_Button_De_Main_BEnd.UseVisualStyleBackColor = True
        '
        'DemmGroupBox2
        '
        Me.DemmGroupBox2.BackColor = System.Drawing.Color.MediumAquamarine
        Me.DemmGroupBox2.Controls.Add(Me.De_Main_BEnd_DataGridView)
        Me.DemmGroupBox2.Controls.Add(Me.MPF_MainField)
        Me.DemmGroupBox2.Controls.Add(Me.IMM_Main_01)
        Me.DemmGroupBox2.Controls.Add(Me.Label272)
        Me.DemmGroupBox2.Controls.Add(Me.DefaultVal_CB)
        Me.DemmGroupBox2.Controls.Add(Me.Main_Color_ListBox1)
        Me.DemmGroupBox2.Controls.Add(Me.De_Main_BEnd_ListBox)
        Me.DemmGroupBox2.Controls.Add(Me.De_Main_BEnd_SettingDG)
        Me.DemmGroupBox2.Controls.Add(Me.Close_Button_De_Main_BEnd)
        Me.DemmGroupBox2.Controls.Add(Me.Save_Button_De_Main_BEnd)
        Me.DemmGroupBox2.Location = New System.Drawing.Point(2, 3)
        Me.DemmGroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.DemmGroupBox2.Name = "DemmGroupBox2"
        Me.DemmGroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.DemmGroupBox2.Size = New System.Drawing.Size(1272, 767)
        Me.DemmGroupBox2.TabIndex = 264
        Me.DemmGroupBox2.TabStop = False
        Me.DemmGroupBox2.Text = "Main Head Fields"
        '
        'De_Main_BEnd_DataGridView
        '
        Me.De_Main_BEnd_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_Main_BEnd_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DeM_MDbName, Me.DeM_MDisp_Value, Me.DeM_MValue, Me.DeM_MPriority, Me.DeM_MPriority_M01, Me.DeM_MPriority_M02, Me.DeM_MPriority_M03, Me.DeM_MPriority_M04, Me.DeM_MPriority_M05, Me.DeM_MPriority_M06, Me.DeM_MVisible, Me.DeM_MType, Me.DeM_MDefault, Me.DeM_HelpCell, Me.DeM_Color, Me.DeM_NotEmpty})
        Me.De_Main_BEnd_DataGridView.Location = New System.Drawing.Point(3, 43)
        Me.De_Main_BEnd_DataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Main_BEnd_DataGridView.Name = "De_Main_BEnd_DataGridView"
        Me.De_Main_BEnd_DataGridView.RowTemplate.Height = 24
        Me.De_Main_BEnd_DataGridView.Size = New System.Drawing.Size(1003, 294)
        Me.De_Main_BEnd_DataGridView.TabIndex = 15
        '
        'DeM_MDbName
        '
        Me.DeM_MDbName.HeaderText = "DBName"
        Me.DeM_MDbName.Name = "DeM_MDbName"
        Me.DeM_MDbName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DeM_MDbName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DeM_MDisp_Value
        '
        Me.DeM_MDisp_Value.HeaderText = "Display"
        Me.DeM_MDisp_Value.Name = "DeM_MDisp_Value"
        '
        'DeM_MValue
        '
        Me.DeM_MValue.HeaderText = "Value"
        Me.DeM_MValue.Name = "DeM_MValue"
        Me.DeM_MValue.ReadOnly = True
        Me.DeM_MValue.Visible = False
        '
        'DeM_MPriority
        '
        Me.DeM_MPriority.HeaderText = "Priority"
        Me.DeM_MPriority.Name = "DeM_MPriority"
        Me.DeM_MPriority.Width = 50
        '
        'DeM_MPriority_M01
        '
        Me.DeM_MPriority_M01.HeaderText = "M01"
        Me.DeM_MPriority_M01.MaxInputLength = 1
        Me.DeM_MPriority_M01.Name = "DeM_MPriority_M01"
        Me.DeM_MPriority_M01.Width = 30
        '
        'DeM_MPriority_M02
        '
        Me.DeM_MPriority_M02.HeaderText = "M02"
        Me.DeM_MPriority_M02.MaxInputLength = 1
        Me.DeM_MPriority_M02.Name = "DeM_MPriority_M02"
        Me.DeM_MPriority_M02.Width = 30
        '
        'DeM_MPriority_M03
        '
        Me.DeM_MPriority_M03.HeaderText = "M03"
        Me.DeM_MPriority_M03.MaxInputLength = 1
        Me.DeM_MPriority_M03.Name = "DeM_MPriority_M03"
        Me.DeM_MPriority_M03.Width = 30
        '
        'DeM_MPriority_M04
        '
        Me.DeM_MPriority_M04.HeaderText = "M04"
        Me.DeM_MPriority_M04.MaxInputLength = 1
        Me.DeM_MPriority_M04.Name = "DeM_MPriority_M04"
        Me.DeM_MPriority_M04.Width = 30
        '
        'DeM_MPriority_M05
        '
        Me.DeM_MPriority_M05.HeaderText = "M05"
        Me.DeM_MPriority_M05.MaxInputLength = 1
        Me.DeM_MPriority_M05.Name = "DeM_MPriority_M05"
        Me.DeM_MPriority_M05.Width = 30
        '
        'DeM_MPriority_M06
        '
        Me.DeM_MPriority_M06.HeaderText = "M06"
        Me.DeM_MPriority_M06.MaxInputLength = 1
        Me.DeM_MPriority_M06.Name = "DeM_MPriority_M06"
        Me.DeM_MPriority_M06.Width = 30
        '
        'DeM_MVisible
        '
        Me.DeM_MVisible.HeaderText = "Visible"
        Me.DeM_MVisible.Name = "DeM_MVisible"
        Me.DeM_MVisible.Width = 50
        '
        'DeM_MType
        '
        Me.DeM_MType.HeaderText = "Type"
        Me.DeM_MType.Name = "DeM_MType"
        Me.DeM_MType.Visible = False
        Me.DeM_MType.Width = 50
        '
        'DeM_MDefault
        '
        Me.DeM_MDefault.HeaderText = "Default Value"
        Me.DeM_MDefault.Name = "DeM_MDefault"
        Me.DeM_MDefault.Width = 200
        '
        'DeM_HelpCell
        '
        Me.DeM_HelpCell.HeaderText = "Help Cell (ALL/UNQ/V/BDt)"
        Me.DeM_HelpCell.Name = "DeM_HelpCell"
        Me.DeM_HelpCell.Width = 80
        '
        'DeM_Color
        '
        Me.DeM_Color.HeaderText = "Row Color"
        Me.DeM_Color.Name = "DeM_Color"
        '
        'DeM_NotEmpty
        '
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DeM_NotEmpty.DefaultCellStyle = DataGridViewCellStyle49
        Me.DeM_NotEmpty.HeaderText = "Not Empty"
        Me.DeM_NotEmpty.MaxInputLength = 1
        Me.DeM_NotEmpty.Name = "DeM_NotEmpty"
        Me.DeM_NotEmpty.ReadOnly = True
        Me.DeM_NotEmpty.Width = 30
        '
        'Save_Button_De_Main_BEnd
        '
        Me.Save_Button_De_Main_BEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_Button_De_Main_BEnd.Location = New System.Drawing.Point(8, 13)
        Me.Save_Button_De_Main_BEnd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Save_Button_De_Main_BEnd.Name = "Save_Button_De_Main_BEnd"
        Me.Save_Button_De_Main_BEnd.Size = New System.Drawing.Size(84, 28)
        Me.Save_Button_De_Main_BEnd.TabIndex = 265
        Me.Save_Button_De_Main_BEnd.Tag = "New"
        Me.Save_Button_De_Main_BEnd.Text = "Save"
        Me.Save_Button_De_Main_BEnd.UseVisualStyleBackColor = True
        '
        'JOBMaster_Tab
        '
        Me.JOBMaster_Tab.Controls.Add(Me.DemmGroupBox2)
        Me.JOBMaster_Tab.Location = New System.Drawing.Point(23, 4)
        Me.JOBMaster_Tab.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.JOBMaster_Tab.Name = "JOBMaster_Tab"
        Me.JOBMaster_Tab.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.JOBMaster_Tab.Size = New System.Drawing.Size(1264, 630)
        Me.JOBMaster_Tab.TabIndex = 4
        Me.JOBMaster_Tab.Text = "Master Main "
        Me.JOBMaster_Tab.UseVisualStyleBackColor = True
        '
        'JobPrint_Tab
        '
        Me.JobPrint_Tab.Controls.Add(Me.PrintSetup_GroupBox)
        Me.JobPrint_Tab.Location = New System.Drawing.Point(23, 4)
        Me.JobPrint_Tab.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.JobPrint_Tab.Name = "JobPrint_Tab"
        Me.JobPrint_Tab.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.JobPrint_Tab.Size = New System.Drawing.Size(1264, 630)
        Me.JobPrint_Tab.TabIndex = 5
        Me.JobPrint_Tab.Text = "Print Setup"
        Me.JobPrint_Tab.UseVisualStyleBackColor = True
        '
        'TabPage17
        '
        Me.TabPage17.BackColor = System.Drawing.Color.Beige
        Me.TabPage17.Controls.Add(Me.Ship_Panel1)
        Me.TabPage17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage17.Location = New System.Drawing.Point(4, 27)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(1413, 276)
        Me.TabPage17.TabIndex = 1
        Me.TabPage17.Text = "Shipped To"
        '
        'Ship_Panel1
        '
        Me.Ship_Panel1.Controls.Add(Me.De_Ship_Country_Cbx)
        Me.Ship_Panel1.Controls.Add(Me.Clear_ShipAddress_Button)
        Me.Ship_Panel1.Controls.Add(Me.De_Ship_Mail_TB)
        Me.Ship_Panel1.Controls.Add(Me.Label18)
        Me.Ship_Panel1.Controls.Add(Me.Ship_State_Code)
        Me.Ship_Panel1.Controls.Add(Me.De_Ship_MobileNo_TB)
        Me.Ship_Panel1.Controls.Add(Me.Label21)
        Me.Ship_Panel1.Controls.Add(Me.Ship_Cust_ID)
        Me.Ship_Panel1.Controls.Add(Me.De_Ship_Address)
        Me.Ship_Panel1.Controls.Add(Me.Button2)
        Me.Ship_Panel1.Controls.Add(Me.De_Ship_Name_TB)
        Me.Ship_Panel1.Controls.Add(Me.Label23)
        Me.Ship_Panel1.Controls.Add(Me.De_Ship_City_Cbx)
        Me.Ship_Panel1.Controls.Add(Me.De_Ship_GSTNo_TB)
        Me.Ship_Panel1.Controls.Add(Me.Label33)
        Me.Ship_Panel1.Controls.Add(Me.Label34)
        Me.Ship_Panel1.Controls.Add(Me.Label36)
        Me.Ship_Panel1.Controls.Add(Me.Label38)
        Me.Ship_Panel1.Controls.Add(Me.De_Ship_Zip_TB)
        Me.Ship_Panel1.Controls.Add(Me.Label39)
        Me.Ship_Panel1.Controls.Add(Me.De_Ship_State_CBx)
        Me.Ship_Panel1.Controls.Add(Me.De_Ship_StateCode_Cbx)
        Me.Ship_Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Ship_Panel1.Controls.Add(Me.Label2)
        Me.Ship_Panel1.Controls.Add(Me.Label3)
        Me.Ship_Panel1.Controls.Add(Me.Label15)
        Me.Ship_Panel1.Location = New System.Drawing.Point(6, 3)
        Me.Ship_Panel1.Name = "Ship_Panel1"
        Me.Ship_Panel1.Size = New System.Drawing.Size(729, 210)
        Me.Ship_Panel1.TabIndex = 313
        '
        'De_Ship_Country_Cbx
        '
        Me.De_Ship_Country_Cbx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Ship_Country_Cbx.FormattingEnabled = True
        Me.De_Ship_Country_Cbx.Location = New System.Drawing.Point(285, 59)
        Me.De_Ship_Country_Cbx.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Ship_Country_Cbx.Name = "De_Ship_Country_Cbx"
        Me.De_Ship_Country_Cbx.Size = New System.Drawing.Size(269, 24)
        Me.De_Ship_Country_Cbx.TabIndex = 524
        Me.De_Ship_Country_Cbx.TabStop = False
        Me.De_Ship_Country_Cbx.Text = "INDIA"
        '
        'Clear_ShipAddress_Button
        '
        Me.Clear_ShipAddress_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clear_ShipAddress_Button.Location = New System.Drawing.Point(561, 82)
        Me.Clear_ShipAddress_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Clear_ShipAddress_Button.Name = "Clear_ShipAddress_Button"
        Me.Clear_ShipAddress_Button.Size = New System.Drawing.Size(84, 28)
        Me.Clear_ShipAddress_Button.TabIndex = 314
        Me.Clear_ShipAddress_Button.Tag = "New"
        Me.Clear_ShipAddress_Button.Text = "Clear"
        Me.Clear_ShipAddress_Button.UseVisualStyleBackColor = True
        '
        'De_Ship_Mail_TB
        '
        Me.De_Ship_Mail_TB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.De_Ship_Mail_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Ship_Mail_TB.Location = New System.Drawing.Point(343, 182)
        Me.De_Ship_Mail_TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Ship_Mail_TB.MaxLength = 50
        Me.De_Ship_Mail_TB.Name = "De_Ship_Mail_TB"
        Me.De_Ship_Mail_TB.Size = New System.Drawing.Size(213, 22)
        Me.De_Ship_Mail_TB.TabIndex = 522
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(282, 184)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 16)
        Me.Label18.TabIndex = 523
        Me.Label18.Text = "Mail ID"
        '
        'Ship_State_Code
        '
        Me.Ship_State_Code.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ship_State_Code.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ship_State_Code.Location = New System.Drawing.Point(590, 53)
        Me.Ship_State_Code.Margin = New System.Windows.Forms.Padding(4)
        Me.Ship_State_Code.Name = "Ship_State_Code"
        Me.Ship_State_Code.ReadOnly = True
        Me.Ship_State_Code.Size = New System.Drawing.Size(67, 22)
        Me.Ship_State_Code.TabIndex = 268
        Me.Ship_State_Code.TabStop = False
        '
        'De_Ship_MobileNo_TB
        '
        Me.De_Ship_MobileNo_TB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.De_Ship_MobileNo_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Ship_MobileNo_TB.Location = New System.Drawing.Point(104, 182)
        Me.De_Ship_MobileNo_TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Ship_MobileNo_TB.MaxLength = 12
        Me.De_Ship_MobileNo_TB.Name = "De_Ship_MobileNo_TB"
        Me.De_Ship_MobileNo_TB.Size = New System.Drawing.Size(158, 22)
        Me.De_Ship_MobileNo_TB.TabIndex = 507
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(5, 184)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(69, 16)
        Me.Label21.TabIndex = 513
        Me.Label21.Text = "Mobile No"
        '
        'Ship_Cust_ID
        '
        Me.Ship_Cust_ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ship_Cust_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ship_Cust_ID.Location = New System.Drawing.Point(579, 6)
        Me.Ship_Cust_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.Ship_Cust_ID.Name = "Ship_Cust_ID"
        Me.Ship_Cust_ID.ReadOnly = True
        Me.Ship_Cust_ID.Size = New System.Drawing.Size(89, 22)
        Me.Ship_Cust_ID.TabIndex = 262
        Me.Ship_Cust_ID.TabStop = False
        '
        'De_Ship_Address
        '
        Me.De_Ship_Address.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.De_Ship_Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Ship_Address.Location = New System.Drawing.Point(103, 88)
        Me.De_Ship_Address.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Ship_Address.Multiline = True
        Me.De_Ship_Address.Name = "De_Ship_Address"
        Me.De_Ship_Address.Size = New System.Drawing.Size(450, 58)
        Me.De_Ship_Address.TabIndex = 15
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Black
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.Location = New System.Drawing.Point(2, 106)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(83, 32)
        Me.Button2.TabIndex = 521
        Me.Button2.TabStop = False
        Me.Button2.Text = "Update"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'De_Ship_Name_TB
        '
        Me.De_Ship_Name_TB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.De_Ship_Name_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Ship_Name_TB.Location = New System.Drawing.Point(102, 7)
        Me.De_Ship_Name_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Ship_Name_TB.Name = "De_Ship_Name_TB"
        Me.De_Ship_Name_TB.Size = New System.Drawing.Size(452, 22)
        Me.De_Ship_Name_TB.TabIndex = 12
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(3, 80)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(58, 16)
        Me.Label23.TabIndex = 514
        Me.Label23.Text = "Address"
        '
        'De_Ship_City_Cbx
        '
        Me.De_Ship_City_Cbx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Ship_City_Cbx.FormattingEnabled = True
        Me.De_Ship_City_Cbx.Location = New System.Drawing.Point(103, 154)
        Me.De_Ship_City_Cbx.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Ship_City_Cbx.Name = "De_Ship_City_Cbx"
        Me.De_Ship_City_Cbx.Size = New System.Drawing.Size(213, 24)
        Me.De_Ship_City_Cbx.TabIndex = 509
        '
        'De_Ship_GSTNo_TB
        '
        Me.De_Ship_GSTNo_TB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.De_Ship_GSTNo_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Ship_GSTNo_TB.Location = New System.Drawing.Point(103, 33)
        Me.De_Ship_GSTNo_TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Ship_GSTNo_TB.MaxLength = 15
        Me.De_Ship_GSTNo_TB.Name = "De_Ship_GSTNo_TB"
        Me.De_Ship_GSTNo_TB.Size = New System.Drawing.Size(174, 22)
        Me.De_Ship_GSTNo_TB.TabIndex = 512
        Me.De_Ship_GSTNo_TB.TabStop = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(403, 36)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(74, 16)
        Me.Label33.TabIndex = 520
        Me.Label33.Text = "State Code"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(2, 35)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(56, 16)
        Me.Label34.TabIndex = 515
        Me.Label34.Text = "GST No"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(3, 62)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(38, 16)
        Me.Label36.TabIndex = 519
        Me.Label36.Text = "State"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(337, 157)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(62, 16)
        Me.Label38.TabIndex = 518
        Me.Label38.Text = "Zip Code"
        '
        'De_Ship_Zip_TB
        '
        Me.De_Ship_Zip_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Ship_Zip_TB.Location = New System.Drawing.Point(418, 153)
        Me.De_Ship_Zip_TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Ship_Zip_TB.Name = "De_Ship_Zip_TB"
        Me.De_Ship_Zip_TB.Size = New System.Drawing.Size(138, 22)
        Me.De_Ship_Zip_TB.TabIndex = 510
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(3, 160)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(73, 16)
        Me.Label39.TabIndex = 517
        Me.Label39.Text = "City/District"
        '
        'De_Ship_State_CBx
        '
        Me.De_Ship_State_CBx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Ship_State_CBx.FormattingEnabled = True
        Me.De_Ship_State_CBx.Items.AddRange(New Object() {"Andhra Pradesh", "Andhra Pradesh (New)", "Andaman and Nicobar Islands", "Arunachal Pradesh", "Assam", "Bihar", "Chandigarh", "Chhattisgarh", "Dadar and Nagar Haveli", "Daman and Diu", "Delhi", "Goa", "Gujarat", "Haryana", "Himachal Pradesh", "Jammu and Kashmir", "Jharkhand", "Karnataka", "Kerala", "Lakshadweep", "Madhya Pradesh", "Maharashtra", "Manipur", "Meghalaya", "Mizoram", "Nagaland", "Odisha", "Pondicherry", "Punjab", "Rajasthan", "Sikkim", "Tamil Nadu", "Telangana", "Tripura", "Uttar Pradesh", "Uttarakhand", "West Bangal"})
        Me.De_Ship_State_CBx.Location = New System.Drawing.Point(103, 59)
        Me.De_Ship_State_CBx.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Ship_State_CBx.Name = "De_Ship_State_CBx"
        Me.De_Ship_State_CBx.Size = New System.Drawing.Size(174, 24)
        Me.De_Ship_State_CBx.TabIndex = 511
        Me.De_Ship_State_CBx.TabStop = False
        Me.De_Ship_State_CBx.Text = "Tamil Nadu"
        '
        'De_Ship_StateCode_Cbx
        '
        Me.De_Ship_StateCode_Cbx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Ship_StateCode_Cbx.FormattingEnabled = True
        Me.De_Ship_StateCode_Cbx.Items.AddRange(New Object() {"28", "37", "35", "12", "18", "10", "04", "22", "26", "25", "07", "30", "24", "06", "02", "01", "20", "29", "32", "31", "23", "27", "14", "17", "15", "13", "21", "34", "03", "08", "11", "33", "36", "16", "09", "05", "19"})
        Me.De_Ship_StateCode_Cbx.Location = New System.Drawing.Point(495, 32)
        Me.De_Ship_StateCode_Cbx.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Ship_StateCode_Cbx.Name = "De_Ship_StateCode_Cbx"
        Me.De_Ship_StateCode_Cbx.Size = New System.Drawing.Size(58, 24)
        Me.De_Ship_StateCode_Cbx.TabIndex = 516
        Me.De_Ship_StateCode_Cbx.TabStop = False
        Me.De_Ship_StateCode_Cbx.Text = "33"
    End Sub

End Class
