Partial Class eInvoice
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Color_ListBox1.Items.AddRange(New Object() {"#B0171F", "#DC143C", "#FFB6C1", "#FFAEB9", "#EEA2AD", "#CD8C95", "#8B5F65", "#FFC0CB", "#FFB5C5", "#EEA9B8", "#CD919E", "#8B636C", "#DB7093", "#FF82AB", "#EE799F", "#CD6889", "#8B475D", "#FFF0F5", "#EEE0E5", "#CDC1C5", "#8B8386", "#FF3E96", "#EE3A8C", "#CD3278", "#8B2252", "#FF69B4", "#FF6EB4", "#EE6AA7", "#CD6090", "#8B3A62", "#872657", "#FF1493", "#EE1289", "#CD1076", "#8B0A50", "#FF34B3", "#EE30A7", "#CD2990", "#8B1C62", "#C71585", "#D02090", "#DA70D6", "#FF83FA", "#EE7AE9", "#CD69C9", "#8B4789", "#D8BFD8", "#FFE1FF", "#EED2EE", "#CDB5CD", "#8B7B8B", "#FFBBFF", "#EEAEEE", "#CD96CD", "#8B668B", "#DDA0DD", "#EE82EE", "#FF00FF", "#EE00EE", "#CD00CD", "#8B008B", "#800080", "#BA55D3", "#E066FF", "#D15FEE", "#B452CD", "#7A378B", "#9400D3", "#9932CC", "#BF3EFF", "#B23AEE", "#9A32CD", "#68228B", "#4B0082", "#8A2BE2", "#9B30FF", "#912CEE", "#7D26CD", "#551A8B", "#9370DB", "#AB82FF", "#9F79EE", "#8968CD", "#5D478B", "#483D8B", "#8470FF", "#7B68EE", "#6A5ACD", "#836FFF", "#7A67EE", "#6959CD", "#473C8B", "#F8F8FF", "#E6E6FA", "#0000FF", "#0000EE", "#0000CD", "#00008B", "#000080", "#191970", "#3D59AB", "#4169E1", "#4876FF", "#436EEE", "#3A5FCD", "#27408B", "#6495ED", "#B0C4DE", "#CAE1FF", "#BCD2EE", "#A2B5CD", "#6E7B8B", "#778899", "#708090", "#C6E2FF", "#B9D3EE", "#9FB6CD", "#6C7B8B", "#1E90FF", "#1C86EE", "#1874CD", "#104E8B", "#F0F8FF", "#4682B4", "#63B8FF", "#5CACEE", "#4F94CD", "#36648B", "#87CEFA", "#B0E2FF", "#A4D3EE", "#8DB6CD", "#607B8B", "#87CEFF", "#7EC0EE", "#6CA6CD", "#4A708B", "#87CEEB", "#00BFFF", "#00B2EE", "#009ACD", "#00688B", "#33A1C9", "#ADD8E6", "#BFEFFF", "#B2DFEE", "#9AC0CD", "#68838B", "#B0E0E6", "#98F5FF", "#8EE5EE", "#7AC5CD", "#53868B", "#00F5FF", "#00E5EE", "#00C5CD", "#00868B", "#5F9EA0", "#00CED1", "#F0FFFF", "#E0EEEE", "#C1CDCD", "#838B8B", "#E0FFFF", "#D1EEEE", "#B4CDCD", "#7A8B8B", "#BBFFFF", "#AEEEEE", "#96CDCD", "#668B8B", "#2F4F4F", "#97FFFF", "#8DEEEE", "#79CDCD", "#528B8B", "#00FFFF", "#00EEEE", "#00CDCD", "#008B8B", "#008080", "#48D1CC", "#20B2AA", "#03A89E", "#40E0D0", "#808A87", "#00C78C", "#7FFFD4", "#76EEC6", "#66CDAA", "#458B74", "#00FA9A", "#F5FFFA", "#00FF7F", "#00EE76", "#00CD66", "#008B45", "#3CB371", "#54FF9F", "#4EEE94", "#43CD80", "#2E8B57", "#00C957", "#BDFCC9", "#3D9140", "#F0FFF0", "#E0EEE0", "#C1CDC1", "#838B83", "#8FBC8F", "#C1FFC1", "#B4EEB4", "#9BCD9B", "#698B69", "#98FB98", "#9AFF9A", "#90EE90", "#7CCD7C", "#548B54", "#32CD32", "#228B22", "#00FF00", "#00EE00", "#00CD00", "#008B00", "#008000", "#006400", "#308014", "#7CFC00", "#7FFF00", "#76EE00", "#66CD00", "#458B00", "#ADFF2F", "#CAFF70", "#BCEE68", "#A2CD5A", "#6E8B3D", "#556B2F", "#6B8E23", "#C0FF3E", "#B3EE3A", "#9ACD32", "#698B22", "#FFFFF0", "#EEEEE0", "#CDCDC1", "#8B8B83", "#F5F5DC", "#FFFFE0", "#EEEED1", "#CDCDB4", "#8B8B7A", "#FAFAD2", "#FFFF00", "#EEEE00", "#CDCD00", "#8B8B00", "#808069", "#808000", "#BDB76B", "#FFF68F", "#EEE685", "#CDC673", "#8B864E", "#F0E68C", "#EEE8AA", "#FFFACD", "#EEE9BF", "#CDC9A5", "#8B8970", "#FFEC8B", "#EEDC82", "#CDBE70", "#8B814C", "#E3CF57", "#FFD700", "#EEC900", "#CDAD00", "#8B7500", "#FFF8DC", "#EEE8CD", "#CDC8B1", "#8B8878", "#DAA520", "#FFC125", "#EEB422", "#CD9B1D", "#8B6914", "#B8860B", "#FFB90F", "#EEAD0E", "#CD950C", "#8B6508", "#FFA500", "#EE9A00", "#CD8500", "#8B5A00", "#FFFAF0", "#FDF5E6", "#F5DEB3", "#FFE7BA", "#EED8AE", "#CDBA96", "#8B7E66", "#FFE4B5", "#FFEFD5", "#FFEBCD", "#FFDEAD", "#EECFA1", "#CDB38B", "#8B795E", "#FCE6C9", "#D2B48C", "#9C661F", "#FF9912", "#FAEBD7", "#FFEFDB", "#EEDFCC", "#CDC0B0", "#8B8378", "#DEB887", "#FFD39B", "#EEC591", "#CDAA7D", "#8B7355", "#FFE4C4", "#EED5B7", "#CDB79E", "#8B7D6B", "#E3A869", "#ED9121", "#FF8C00", "#FF7F00", "#EE7600", "#CD6600", "#8B4500", "#FF8000", "#FFA54F", "#EE9A49", "#CD853F", "#8B5A2B", "#FAF0E6", "#FFDAB9", "#EECBAD", "#CDAF95", "#8B7765", "#FFF5EE", "#EEE5DE", "#CDC5BF", "#8B8682", "#F4A460", "#C76114", "#D2691E", "#FF7F24", "#EE7621", "#CD661D", "#8B4513", "#292421", "#FF7D40", "#FF6103", "#8A360F", "#A0522D", "#FF8247", "#EE7942", "#CD6839", "#8B4726", "#FFA07A", "#EE9572", "#CD8162", "#8B5742", "#FF7F50", "#FF4500", "#EE4000", "#CD3700", "#8B2500", "#5E2612", "#E9967A", "#FF8C69", "#EE8262", "#CD7054", "#8B4C39", "#FF7256", "#EE6A50", "#CD5B45", "#8B3E2F", "#8A3324", "#FF6347", "#EE5C42", "#CD4F39", "#8B3626", "#FA8072", "#FFE4E1", "#EED5D2", "#CDB7B5", "#8B7D7B", "#FFFAFA", "#EEE9E9", "#CDC9C9", "#8B8989", "#BC8F8F", "#FFC1C1", "#EEB4B4", "#CD9B9B", "#8B6969", "#F08080", "#CD5C5C", "#FF6A6A", "#EE6363", "#8B3A3A", "#CD5555", "#A52A2A", "#FF4040", "#EE3B3B", "#CD3333", "#8B2323", "#B22222", "#FF3030", "#EE2C2C", "#CD2626", "#8B1A1A", "#FF0000", "#EE0000", "#CD0000", "#8B0000", "#800000", "#8E388E", "#7171C6", "#7D9EC0", "#388E8E", "#71C671", "#8E8E38", "#C5C1AA", "#C67171", "#555555", "#1E1E1E", "#282828", "#515151", "#5B5B5B", "#848484", "#8E8E8E", "#AAAAAA", "#B7B7B7", "#C1C1C1", "#EAEAEA", "#F4F4F4", "#FFFFFF", "#F5F5F5", "#DCDCDC", "#D3D3D3", "#C0C0C0", "#A9A9A9", "#808080", "#696969", "#000000", "#FCFCFC", "#FAFAFA", "#F7F7F7", "#F5F5F5", "#F2F2F2", "#F0F0F0", "#EDEDED", "#EBEBEB", "#E8E8E8", "#E5E5E5", "#E3E3E3", "#E0E0E0", "#DEDEDE", "#DBDBDB", "#D9D9D9", "#D6D6D6", "#D4D4D4", "#D1D1D1", "#CFCFCF", "#CCCCCC", "#C9C9C9", "#C7C7C7", "#C4C4C4", "#C2C2C2", "#BFBFBF", "#BDBDBD", "#BABABA", "#B8B8B8", "#B5B5B5", "#B3B3B3", "#B0B0B0", "#ADADAD", "#ABABAB", "#A8A8A8", "#A6A6A6", "#A3A3A3", "#A1A1A1", "#9E9E9E", "#9C9C9C", "#999999", "#969696", "#949494", "#919191", "#8F8F8F", "#8C8C8C", "#8A8A8A", "#878787", "#858585", "#828282", "#7F7F7F", "#7D7D7D", "#7A7A7A", "#787878", "#757575", "#737373", "#707070", "#6E6E6E", "#6B6B6B", "#696969", "#666666", "#636363", "#616161", "#5E5E5E", "#5C5C5C", "#595959", "#575757", "#545454", "#525252", "#4F4F4F", "#4D4D4D", "#4A4A4A", "#474747", "#454545", "#424242", "#404040", "#3D3D3D", "#3B3B3B", "#383838", "#363636", "#333333", "#303030", "#2E2E2E", "#2B2B2B", "#292929", "#262626", "#242424", "#212121", "#1F1F1F", "#1C1C1C", "#1A1A1A", "#171717", "#141414", "#121212", "#0F0F0F", "#0D0D0D", "#0A0A0A", "#080808", "#050505", "#030303"})
        Me.Color_ListBox1.Location = New System.Drawing.Point(7, 95)
        Me.Color_ListBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.Color_ListBox1.Name = "Color_ListBox1"
        Me.Color_ListBox1.Size = New System.Drawing.Size(140, 22)
        Me.Color_ListBox1.TabIndex = 333
        Me.Color_ListBox1.Visible = False
        '
        'De_PrintSetup_RetailCheckBox
        '
        Me.De_PrintSetup_RetailCheckBox.AutoSize = True
        Me.De_PrintSetup_RetailCheckBox.Location = New System.Drawing.Point(416, 14)
        Me.De_PrintSetup_RetailCheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_PrintSetup_RetailCheckBox.Name = "De_PrintSetup_RetailCheckBox"
        Me.De_PrintSetup_RetailCheckBox.Size = New System.Drawing.Size(58, 17)
        Me.De_PrintSetup_RetailCheckBox.TabIndex = 332
        Me.De_PrintSetup_RetailCheckBox.Text = "Retails"
        Me.De_PrintSetup_RetailCheckBox.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(1213, 16)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 15)
        Me.Label1.TabIndex = 331
        Me.Label1.Text = "Tot_StartEndRow"
        '
        'De_PrintSetup_Total_Row_TB
        '
        Me.De_PrintSetup_Total_Row_TB.Location = New System.Drawing.Point(1360, 16)
        Me.De_PrintSetup_Total_Row_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_PrintSetup_Total_Row_TB.Name = "De_PrintSetup_Total_Row_TB"
        Me.De_PrintSetup_Total_Row_TB.Size = New System.Drawing.Size(56, 20)
        Me.De_PrintSetup_Total_Row_TB.TabIndex = 330
        Me.De_PrintSetup_Total_Row_TB.Text = "15"
        '
        'De_PrintSetup_DG_Selected_LB
        '
        Me.De_PrintSetup_DG_Selected_LB.AutoSize = True
        Me.De_PrintSetup_DG_Selected_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_PrintSetup_DG_Selected_LB.ForeColor = System.Drawing.Color.Black
        Me.De_PrintSetup_DG_Selected_LB.Location = New System.Drawing.Point(356, 14)
        Me.De_PrintSetup_DG_Selected_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.De_PrintSetup_DG_Selected_LB.Name = "De_PrintSetup_DG_Selected_LB"
        Me.De_PrintSetup_DG_Selected_LB.Size = New System.Drawing.Size(42, 15)
        Me.De_PrintSetup_DG_Selected_LB.TabIndex = 326
        Me.De_PrintSetup_DG_Selected_LB.Text = "Space"
        '
        'Max_Button1_PrintSetup
        '
        Me.Max_Button1_PrintSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Max_Button1_PrintSetup.Location = New System.Drawing.Point(1696, 28)
        Me.Max_Button1_PrintSetup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Max_Button1_PrintSetup.Name = "Max_Button1_PrintSetup"
        Me.Max_Button1_PrintSetup.Size = New System.Drawing.Size(68, 28)
        Me.Max_Button1_PrintSetup.TabIndex = 325
        Me.Max_Button1_PrintSetup.Tag = "New"
        Me.Max_Button1_PrintSetup.Text = "MAX"
        Me.Max_Button1_PrintSetup.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(1037, 16)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(99, 15)
        Me.Label27.TabIndex = 324
        Me.Label27.Text = "Pg CutOff Row[Y]"
        '
        'De_Corp_PageCutoffRow
        '
        Me.De_Corp_PageCutoffRow.Location = New System.Drawing.Point(1172, 16)
        Me.De_Corp_PageCutoffRow.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Corp_PageCutoffRow.Name = "De_Corp_PageCutoffRow"
        Me.De_Corp_PageCutoffRow.Size = New System.Drawing.Size(39, 20)
        Me.De_Corp_PageCutoffRow.TabIndex = 323
        Me.De_Corp_PageCutoffRow.Text = "600"
        '
        'De_Add_Gap_LB
        '
        Me.De_Add_Gap_LB.AutoSize = True
        Me.De_Add_Gap_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Add_Gap_LB.ForeColor = System.Drawing.Color.Black
        Me.De_Add_Gap_LB.Location = New System.Drawing.Point(847, 16)
        Me.De_Add_Gap_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.De_Add_Gap_LB.Name = "De_Add_Gap_LB"
        Me.De_Add_Gap_LB.Size = New System.Drawing.Size(30, 15)
        Me.De_Add_Gap_LB.TabIndex = 322
        Me.De_Add_Gap_LB.Text = "Gap"
        '
        'De_ItemPrint_Gap
        '
        Me.De_ItemPrint_Gap.Location = New System.Drawing.Point(892, 16)
        Me.De_ItemPrint_Gap.Margin = New System.Windows.Forms.Padding(4)
        Me.De_ItemPrint_Gap.Name = "De_ItemPrint_Gap"
        Me.De_ItemPrint_Gap.Size = New System.Drawing.Size(39, 20)
        Me.De_ItemPrint_Gap.TabIndex = 321
        Me.De_ItemPrint_Gap.Text = "15"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(611, 16)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(66, 15)
        Me.Label20.TabIndex = 320
        Me.Label20.Text = "Pd Start [Y]"
        '
        'De_ItemPrintStart_TB
        '
        Me.De_ItemPrintStart_TB.Location = New System.Drawing.Point(701, 15)
        Me.De_ItemPrintStart_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_ItemPrintStart_TB.Name = "De_ItemPrintStart_TB"
        Me.De_ItemPrintStart_TB.Size = New System.Drawing.Size(39, 20)
        Me.De_ItemPrintStart_TB.TabIndex = 319
        Me.De_ItemPrintStart_TB.Text = "400"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(500, 16)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(42, 15)
        Me.Label25.TabIndex = 317
        Me.Label25.Text = "Space"
        '
        'De_Pr_Space01
        '
        Me.De_Pr_Space01.Location = New System.Drawing.Point(559, 16)
        Me.De_Pr_Space01.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Pr_Space01.Name = "De_Pr_Space01"
        Me.De_Pr_Space01.Size = New System.Drawing.Size(43, 20)
        Me.De_Pr_Space01.TabIndex = 316
        Me.De_Pr_Space01.Text = "15"
        '
        'Close_Button_PrintSetup
        '
        Me.Close_Button_PrintSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Close_Button_PrintSetup.Location = New System.Drawing.Point(161, 12)
        Me.Close_Button_PrintSetup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Close_Button_PrintSetup.Name = "Close_Button_PrintSetup"
        Me.Close_Button_PrintSetup.Size = New System.Drawing.Size(57, 28)
        Me.Close_Button_PrintSetup.TabIndex = 269
        Me.Close_Button_PrintSetup.Tag = "New"
        Me.Close_Button_PrintSetup.Text = "Close"
        Me.Close_Button_PrintSetup.UseVisualStyleBackColor = True
        '
        'Save_Button_PrintSetup
        '
        Me.Save_Button_PrintSetup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_Button_PrintSetup.Location = New System.Drawing.Point(103, 12)
        Me.Save_Button_PrintSetup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Save_Button_PrintSetup.Name = "Save_Button_PrintSetup"
        Me.Save_Button_PrintSetup.Size = New System.Drawing.Size(56, 28)
        Me.Save_Button_PrintSetup.TabIndex = 268
        Me.Save_Button_PrintSetup.Tag = "New"
        Me.Save_Button_PrintSetup.Text = "Save"
        Me.Save_Button_PrintSetup.UseVisualStyleBackColor = True
        '
        'PrintSetup_DataGridView_Show
        '
        Me.PrintSetup_DataGridView_Show.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PrintSetup_DataGridView_Show.Location = New System.Drawing.Point(1371, 134)
        Me.PrintSetup_DataGridView_Show.Margin = New System.Windows.Forms.Padding(4)
        Me.PrintSetup_DataGridView_Show.Name = "PrintSetup_DataGridView_Show"
        Me.PrintSetup_DataGridView_Show.Size = New System.Drawing.Size(179, 209)
        Me.PrintSetup_DataGridView_Show.TabIndex = 327
        '
        'PrintPageNo_LB
        '
        Me.PrintPageNo_LB.AutoSize = True
        Me.PrintPageNo_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintPageNo_LB.ForeColor = System.Drawing.Color.Black
        Me.PrintPageNo_LB.Location = New System.Drawing.Point(1584, 187)
        Me.PrintPageNo_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PrintPageNo_LB.Name = "PrintPageNo_LB"
        Me.PrintPageNo_LB.Size = New System.Drawing.Size(99, 15)
        Me.PrintPageNo_LB.TabIndex = 346
        Me.PrintPageNo_LB.Text = "PrintPageNo_LB"
        '
        'PrintCopy_LB
        '
        Me.PrintCopy_LB.AutoSize = True
        Me.PrintCopy_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintCopy_LB.ForeColor = System.Drawing.Color.Black
        Me.PrintCopy_LB.Location = New System.Drawing.Point(1589, 159)
        Me.PrintCopy_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PrintCopy_LB.Name = "PrintCopy_LB"
        Me.PrintCopy_LB.Size = New System.Drawing.Size(81, 15)
        Me.PrintCopy_LB.TabIndex = 345
        Me.PrintCopy_LB.Text = "PrintCopy_LB"
        '
        'De_AdjBG_CheckBox
        '
        Me.De_AdjBG_CheckBox.AutoSize = True
        Me.De_AdjBG_CheckBox.Location = New System.Drawing.Point(561, 73)
        Me.De_AdjBG_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_AdjBG_CheckBox.Name = "De_AdjBG_CheckBox"
        Me.De_AdjBG_CheckBox.Size = New System.Drawing.Size(107, 17)
        Me.De_AdjBG_CheckBox.TabIndex = 356
        Me.De_AdjBG_CheckBox.Text = "Adj with  BG_Img"
        Me.De_AdjBG_CheckBox.UseVisualStyleBackColor = True
        '
        'PrintSetupFormat_DataGridView_Show
        '
        Me.PrintSetupFormat_DataGridView_Show.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle62.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle62.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle62.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle62.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle62.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PrintSetupFormat_DataGridView_Show.DefaultCellStyle = DataGridViewCellStyle62
        Me.PrintSetupFormat_DataGridView_Show.Location = New System.Drawing.Point(1147, 134)
        Me.PrintSetupFormat_DataGridView_Show.Margin = New System.Windows.Forms.Padding(4)
        Me.PrintSetupFormat_DataGridView_Show.Name = "PrintSetupFormat_DataGridView_Show"
        Me.PrintSetupFormat_DataGridView_Show.Size = New System.Drawing.Size(315, 281)
        Me.PrintSetupFormat_DataGridView_Show.TabIndex = 359
        '
        'PrintSetup_GroupBox
        '
        Me.PrintSetup_GroupBox.BackColor = System.Drawing.Color.PaleTurquoise
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label51)
        Me.PrintSetup_GroupBox.Controls.Add(Me.ChkBoxTick)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_Pr_M05)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label84)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_Pr_M06)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label85)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_Pr_M01)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label102)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_Pr_M02)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label103)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_Pr_M03)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label104)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_Pr_M04)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label105)
        Me.PrintSetup_GroupBox.Controls.Add(Me.LandScape2_CheckBox)
        Me.PrintSetup_GroupBox.Controls.Add(Me.RowLine_CB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.RowLineX_Start_tb)
        Me.PrintSetup_GroupBox.Controls.Add(Me.RowLineX_End_tb)
        Me.PrintSetup_GroupBox.Controls.Add(Me.LastPageSeperate_CheckBox)
        Me.PrintSetup_GroupBox.Controls.Add(Me.SecondPageStarton_TB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.SecondPageItemStart_CheckBox)
        Me.PrintSetup_GroupBox.Controls.Add(Me.ItemWithRectangle_CheckBox)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Show_XML_Button)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Saved_XML_File_CB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Prn_Header1_TB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label222)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Prn_Header2_TB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label223)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Prn_Middle1_TB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label220)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Prn_Middle2_TB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label221)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Prn_Footer1_TB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label219)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Print_TabControl)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Prn_Footer2_TB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label218)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label175)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_Footer_Start_TB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Show_Print_Format_Button)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label64)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_PrintSetup_Top)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label63)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_PrintSetup_Left)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Help_Print_Button5)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Insert_Button5)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Refresh_Button)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label46)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_PrintFormat)
        Me.PrintSetup_GroupBox.Controls.Add(Me.PrintSetup_SaveStart)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Copy_PrintFormatLocal_Button)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_OnlineSetup_ComboBox1)
        Me.PrintSetup_GroupBox.Controls.Add(Me.DownloadButton5)
        Me.PrintSetup_GroupBox.Controls.Add(Me.SaveOnlineButton5)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label45)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_Pr_StartRow)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label29)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_ItemPrint_IGap)
        Me.PrintSetup_GroupBox.Controls.Add(Me.ColorListView_CheckBox)
        Me.PrintSetup_GroupBox.Controls.Add(Me.ListVisible_LB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Color_ListBox1)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_PrintSetup_RetailCheckBox)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label1)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_PrintSetup_Total_Row_TB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_PrintSetup_DG_Selected_LB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Max_Button1_PrintSetup)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label27)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_Corp_PageCutoffRow)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_Add_Gap_LB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_ItemPrint_Gap)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label20)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_ItemPrintStart_TB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label25)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_Pr_Space01)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Close_Button_PrintSetup)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Save_Button_PrintSetup)
        Me.PrintSetup_GroupBox.Controls.Add(Me.PrintSetup_DataGridView_Show)
        Me.PrintSetup_GroupBox.Controls.Add(Me.PrintPageNo_LB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.PrintCopy_LB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_AdjBG_CheckBox)
        Me.PrintSetup_GroupBox.Controls.Add(Me.PrintSetupFormat_DataGridView_Show)
        Me.PrintSetup_GroupBox.Location = New System.Drawing.Point(8, 9)
        Me.PrintSetup_GroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.PrintSetup_GroupBox.Name = "PrintSetup_GroupBox"
        Me.PrintSetup_GroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.PrintSetup_GroupBox.Size = New System.Drawing.Size(1583, 585)
        Me.PrintSetup_GroupBox.TabIndex = 315
        Me.PrintSetup_GroupBox.TabStop = False
        Me.PrintSetup_GroupBox.Text = "Print Setup"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(693, 75)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(71, 15)
        Me.Label51.TabIndex = 470
        Me.Label51.Text = "ChkBoxTick"
        '
        'ChkBoxTick
        '
        Me.ChkBoxTick.Location = New System.Drawing.Point(770, 71)
        Me.ChkBoxTick.Margin = New System.Windows.Forms.Padding(4)
        Me.ChkBoxTick.Name = "ChkBoxTick"
        Me.ChkBoxTick.Size = New System.Drawing.Size(39, 20)
        Me.ChkBoxTick.TabIndex = 469
        Me.ChkBoxTick.Text = "□ "
        Me.ToolTip_ALL.SetToolTip(Me.ChkBoxTick, """□ "" & tempstr, ""√ "" & tempstr")
        '
        'De_Pr_M05
        '
        Me.De_Pr_M05.Location = New System.Drawing.Point(1009, 74)
        Me.De_Pr_M05.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Pr_M05.Name = "De_Pr_M05"
        Me.De_Pr_M05.Size = New System.Drawing.Size(39, 20)
        Me.De_Pr_M05.TabIndex = 468
        Me.De_Pr_M05.Text = "0"
        Me.De_Pr_M05.UseWaitCursor = True
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(980, 77)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(28, 13)
        Me.Label84.TabIndex = 467
        Me.Label84.Text = "M05"
        '
        'De_Pr_M06
        '
        Me.De_Pr_M06.Location = New System.Drawing.Point(1009, 99)
        Me.De_Pr_M06.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Pr_M06.Name = "De_Pr_M06"
        Me.De_Pr_M06.Size = New System.Drawing.Size(39, 20)
        Me.De_Pr_M06.TabIndex = 466
        Me.De_Pr_M06.Text = "0"
        Me.De_Pr_M06.UseWaitCursor = True
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(980, 103)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(28, 13)
        Me.Label85.TabIndex = 465
        Me.Label85.Text = "M06"
        '
        'De_Pr_M01
        '
        Me.De_Pr_M01.Location = New System.Drawing.Point(844, 72)
        Me.De_Pr_M01.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Pr_M01.Name = "De_Pr_M01"
        Me.De_Pr_M01.Size = New System.Drawing.Size(39, 20)
        Me.De_Pr_M01.TabIndex = 464
        Me.De_Pr_M01.Text = "0"
        Me.De_Pr_M01.UseWaitCursor = True
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(815, 76)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(28, 13)
        Me.Label102.TabIndex = 463
        Me.Label102.Text = "M01"
        '
        'De_Pr_M02
        '
        Me.De_Pr_M02.Location = New System.Drawing.Point(844, 98)
        Me.De_Pr_M02.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Pr_M02.Name = "De_Pr_M02"
        Me.De_Pr_M02.Size = New System.Drawing.Size(39, 20)
        Me.De_Pr_M02.TabIndex = 462
        Me.De_Pr_M02.Text = "0"
        Me.De_Pr_M02.UseWaitCursor = True
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(815, 102)
        Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(28, 13)
        Me.Label103.TabIndex = 461
        Me.Label103.Text = "M02"
        '
        'De_Pr_M03
        '
        Me.De_Pr_M03.Location = New System.Drawing.Point(930, 74)
        Me.De_Pr_M03.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Pr_M03.Name = "De_Pr_M03"
        Me.De_Pr_M03.Size = New System.Drawing.Size(39, 20)
        Me.De_Pr_M03.TabIndex = 460
        Me.De_Pr_M03.Text = "0"
        Me.De_Pr_M03.UseWaitCursor = True
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(901, 77)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(28, 13)
        Me.Label104.TabIndex = 459
        Me.Label104.Text = "M03"
        '
        'De_Pr_M04
        '
        Me.De_Pr_M04.Location = New System.Drawing.Point(930, 99)
        Me.De_Pr_M04.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Pr_M04.Name = "De_Pr_M04"
        Me.De_Pr_M04.Size = New System.Drawing.Size(39, 20)
        Me.De_Pr_M04.TabIndex = 458
        Me.De_Pr_M04.Text = "0"
        Me.De_Pr_M04.UseWaitCursor = True
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(901, 103)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(28, 13)
        Me.Label105.TabIndex = 457
        Me.Label105.Text = "M04"
        '
        'LandScape2_CheckBox
        '
        Me.LandScape2_CheckBox.AutoSize = True
        Me.LandScape2_CheckBox.ForeColor = System.Drawing.Color.DeepPink
        Me.LandScape2_CheckBox.Location = New System.Drawing.Point(1125, 73)
        Me.LandScape2_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LandScape2_CheckBox.Name = "LandScape2_CheckBox"
        Me.LandScape2_CheckBox.Size = New System.Drawing.Size(79, 17)
        Me.LandScape2_CheckBox.TabIndex = 448
        Me.LandScape2_CheckBox.Text = "Landscape"
        Me.LandScape2_CheckBox.UseVisualStyleBackColor = True
        '
        'RowLine_CB
        '
        Me.RowLine_CB.AutoSize = True
        Me.RowLine_CB.Location = New System.Drawing.Point(1431, 21)
        Me.RowLine_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.RowLine_CB.Name = "RowLine_CB"
        Me.RowLine_CB.Size = New System.Drawing.Size(71, 17)
        Me.RowLine_CB.TabIndex = 385
        Me.RowLine_CB.Text = "Row Line"
        Me.RowLine_CB.UseVisualStyleBackColor = True
        '
        'RowLineX_Start_tb
        '
        Me.RowLineX_Start_tb.Location = New System.Drawing.Point(1539, 20)
        Me.RowLineX_Start_tb.Margin = New System.Windows.Forms.Padding(4)
        Me.RowLineX_Start_tb.Name = "RowLineX_Start_tb"
        Me.RowLineX_Start_tb.Size = New System.Drawing.Size(43, 20)
        Me.RowLineX_Start_tb.TabIndex = 384
        Me.RowLineX_Start_tb.Text = "20"
        '
        'RowLineX_End_tb
        '
        Me.RowLineX_End_tb.Location = New System.Drawing.Point(1588, 20)
        Me.RowLineX_End_tb.Margin = New System.Windows.Forms.Padding(4)
        Me.RowLineX_End_tb.Name = "RowLineX_End_tb"
        Me.RowLineX_End_tb.Size = New System.Drawing.Size(43, 20)
        Me.RowLineX_End_tb.TabIndex = 383
        Me.RowLineX_End_tb.Text = "20"
        '
        'LastPageSeperate_CheckBox
        '
        Me.LastPageSeperate_CheckBox.AutoSize = True
        Me.LastPageSeperate_CheckBox.Location = New System.Drawing.Point(1345, 94)
        Me.LastPageSeperate_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LastPageSeperate_CheckBox.Name = "LastPageSeperate_CheckBox"
        Me.LastPageSeperate_CheckBox.Size = New System.Drawing.Size(123, 17)
        Me.LastPageSeperate_CheckBox.TabIndex = 382
        Me.LastPageSeperate_CheckBox.Text = "Last Page Seperate "
        Me.LastPageSeperate_CheckBox.UseVisualStyleBackColor = True
        '
        'SecondPageStarton_TB
        '
        Me.SecondPageStarton_TB.Location = New System.Drawing.Point(1543, 75)
        Me.SecondPageStarton_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.SecondPageStarton_TB.Name = "SecondPageStarton_TB"
        Me.SecondPageStarton_TB.Size = New System.Drawing.Size(43, 20)
        Me.SecondPageStarton_TB.TabIndex = 381
        Me.SecondPageStarton_TB.Text = "20"
        '
        'SecondPageItemStart_CheckBox
        '
        Me.SecondPageItemStart_CheckBox.AutoSize = True
        Me.SecondPageItemStart_CheckBox.Location = New System.Drawing.Point(1345, 70)
        Me.SecondPageItemStart_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SecondPageItemStart_CheckBox.Name = "SecondPageItemStart_CheckBox"
        Me.SecondPageItemStart_CheckBox.Size = New System.Drawing.Size(138, 17)
        Me.SecondPageItemStart_CheckBox.TabIndex = 380
        Me.SecondPageItemStart_CheckBox.Text = "2nd Page Item Start on "
        Me.SecondPageItemStart_CheckBox.UseVisualStyleBackColor = True
        '
        'ItemWithRectangle_CheckBox
        '
        Me.ItemWithRectangle_CheckBox.AutoSize = True
        Me.ItemWithRectangle_CheckBox.Location = New System.Drawing.Point(1345, 47)
        Me.ItemWithRectangle_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ItemWithRectangle_CheckBox.Name = "ItemWithRectangle_CheckBox"
        Me.ItemWithRectangle_CheckBox.Size = New System.Drawing.Size(120, 17)
        Me.ItemWithRectangle_CheckBox.TabIndex = 379
        Me.ItemWithRectangle_CheckBox.Text = "Item with Rectangle"
        Me.ItemWithRectangle_CheckBox.UseVisualStyleBackColor = True
        '
        'Show_XML_Button
        '
        Me.Show_XML_Button.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Show_XML_Button.Location = New System.Drawing.Point(1203, 91)
        Me.Show_XML_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Show_XML_Button.Name = "Show_XML_Button"
        Me.Show_XML_Button.Size = New System.Drawing.Size(115, 28)
        Me.Show_XML_Button.TabIndex = 378
        Me.Show_XML_Button.Tag = "New"
        Me.Show_XML_Button.Text = "Load XML Format"
        Me.Show_XML_Button.UseVisualStyleBackColor = True
        '
        'Saved_XML_File_CB
        '
        Me.Saved_XML_File_CB.FormattingEnabled = True
        Me.Saved_XML_File_CB.Items.AddRange(New Object() {"Invoice"})
        Me.Saved_XML_File_CB.Location = New System.Drawing.Point(1131, 90)
        Me.Saved_XML_File_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.Saved_XML_File_CB.Name = "Saved_XML_File_CB"
        Me.Saved_XML_File_CB.Size = New System.Drawing.Size(64, 21)
        Me.Saved_XML_File_CB.TabIndex = 377
        '
        'Prn_Header1_TB
        '
        Me.Prn_Header1_TB.Location = New System.Drawing.Point(236, 71)
        Me.Prn_Header1_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.Prn_Header1_TB.Name = "Prn_Header1_TB"
        Me.Prn_Header1_TB.Size = New System.Drawing.Size(39, 20)
        Me.Prn_Header1_TB.TabIndex = 376
        Me.Prn_Header1_TB.Text = "0"
        Me.Prn_Header1_TB.UseWaitCursor = True
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Location = New System.Drawing.Point(157, 75)
        Me.Label222.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(54, 13)
        Me.Label222.TabIndex = 375
        Me.Label222.Text = "Header_1"
        '
        'Prn_Header2_TB
        '
        Me.Prn_Header2_TB.Location = New System.Drawing.Point(236, 97)
        Me.Prn_Header2_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.Prn_Header2_TB.Name = "Prn_Header2_TB"
        Me.Prn_Header2_TB.Size = New System.Drawing.Size(39, 20)
        Me.Prn_Header2_TB.TabIndex = 374
        Me.Prn_Header2_TB.Text = "0"
        Me.Prn_Header2_TB.UseWaitCursor = True
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(157, 101)
        Me.Label223.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(54, 13)
        Me.Label223.TabIndex = 373
        Me.Label223.Text = "Header_2"
        '
        'Prn_Middle1_TB
        '
        Me.Prn_Middle1_TB.Location = New System.Drawing.Point(372, 73)
        Me.Prn_Middle1_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.Prn_Middle1_TB.Name = "Prn_Middle1_TB"
        Me.Prn_Middle1_TB.Size = New System.Drawing.Size(39, 20)
        Me.Prn_Middle1_TB.TabIndex = 372
        Me.Prn_Middle1_TB.Text = "0"
        Me.Prn_Middle1_TB.UseWaitCursor = True
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Location = New System.Drawing.Point(293, 76)
        Me.Label220.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(50, 13)
        Me.Label220.TabIndex = 371
        Me.Label220.Text = "Middle_1"
        '
        'Prn_Middle2_TB
        '
        Me.Prn_Middle2_TB.Location = New System.Drawing.Point(372, 98)
        Me.Prn_Middle2_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.Prn_Middle2_TB.Name = "Prn_Middle2_TB"
        Me.Prn_Middle2_TB.Size = New System.Drawing.Size(39, 20)
        Me.Prn_Middle2_TB.TabIndex = 370
        Me.Prn_Middle2_TB.Text = "0"
        Me.Prn_Middle2_TB.UseWaitCursor = True
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Location = New System.Drawing.Point(293, 102)
        Me.Label221.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(50, 13)
        Me.Label221.TabIndex = 369
        Me.Label221.Text = "Middle_2"
        '
        'Prn_Footer1_TB
        '
        Me.Prn_Footer1_TB.Location = New System.Drawing.Point(507, 74)
        Me.Prn_Footer1_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.Prn_Footer1_TB.Name = "Prn_Footer1_TB"
        Me.Prn_Footer1_TB.Size = New System.Drawing.Size(39, 20)
        Me.Prn_Footer1_TB.TabIndex = 368
        Me.Prn_Footer1_TB.Text = "0"
        Me.Prn_Footer1_TB.UseWaitCursor = True
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(428, 78)
        Me.Label219.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(49, 13)
        Me.Label219.TabIndex = 367
        Me.Label219.Text = "Footer_1"
        '
        'Print_TabControl
        '
        Me.Print_TabControl.Controls.Add(Me.Print_TabPage1)
        Me.Print_TabControl.Controls.Add(Me.Print_TabPage2)
        Me.Print_TabControl.Controls.Add(Me.Print_TabPage3)
        Me.Print_TabControl.Location = New System.Drawing.Point(1, 123)
        Me.Print_TabControl.Margin = New System.Windows.Forms.Padding(4)
        Me.Print_TabControl.Name = "Print_TabControl"
        Me.Print_TabControl.SelectedIndex = 0
        Me.Print_TabControl.Size = New System.Drawing.Size(871, 540)
        Me.Print_TabControl.TabIndex = 366
        '
        'Print_TabPage1
        '
        Me.Print_TabPage1.Controls.Add(Me.Branches_List)
        Me.Print_TabPage1.Controls.Add(Me.De_PrintSetup_Main_DataGridView1)
        Me.Print_TabPage1.Controls.Add(Me.Print_VC_Details_ListBox)
        Me.Print_TabPage1.Controls.Add(Me.Print_DOC_Details_ListBox)
        Me.Print_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.Print_TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.Print_TabPage1.Name = "Print_TabPage1"
        Me.Print_TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.Print_TabPage1.Size = New System.Drawing.Size(863, 514)
        Me.Print_TabPage1.TabIndex = 0
        Me.Print_TabPage1.Text = "Main Data, Text,Image, Total"
        Me.Print_TabPage1.UseVisualStyleBackColor = True
        '
        'Branches_List
        '
        Me.Branches_List.BackColor = System.Drawing.Color.Lime
        Me.Branches_List.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Branches_List.FormattingEnabled = True
        Me.Branches_List.ItemHeight = 18
        Me.Branches_List.Location = New System.Drawing.Point(360, 159)
        Me.Branches_List.Margin = New System.Windows.Forms.Padding(4)
        Me.Branches_List.Name = "Branches_List"
        Me.Branches_List.Size = New System.Drawing.Size(212, 220)
        Me.Branches_List.TabIndex = 364
        Me.Branches_List.Visible = False
        '
        'De_PrintSetup_Main_DataGridView1
        '
        Me.De_PrintSetup_Main_DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_PrintSetup_Main_DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.De_Print_M_DG_Type, Me.De_Print_M_DG_TextName, Me.De_Print_M_DG_Method, Me.De_Print_M_DG_Name, Me.De_Print_M_DG_Rectangle, Me.De_Print_M_DG_RsW_Data, Me.De_Print_M_DG_All_Page_LastPage, Me.De_Print_M_DG_PostFix, Me.De_Print_M_DG_X, Me.De_Print_M_DG_Y, Me.De_Print_M_DG_Width, Me.De_Print_M_DG_Height, Me.De_Print_M_DG_FontSize, Me.De_Print_M_DG_Font, Me.De_Print_M_DG_FontStyle, Me.De_Print_M_DG_FontColor, Me.De_Print_M_DG_BG_Color, Me.De_Print_M_DG_Alignment, Me.De_Print_M_DG_RowAdj, Me.De_Area, Me.De_Addl, Me.De_Print_M_DG_SL})
        Me.De_PrintSetup_Main_DataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.De_PrintSetup_Main_DataGridView1.Margin = New System.Windows.Forms.Padding(4)
        Me.De_PrintSetup_Main_DataGridView1.Name = "De_PrintSetup_Main_DataGridView1"
        Me.De_PrintSetup_Main_DataGridView1.RowTemplate.Height = 24
        Me.De_PrintSetup_Main_DataGridView1.Size = New System.Drawing.Size(837, 181)
        Me.De_PrintSetup_Main_DataGridView1.TabIndex = 270
        '
        'De_Print_M_DG_Type
        '
        Me.De_Print_M_DG_Type.HeaderText = "Type"
        Me.De_Print_M_DG_Type.Items.AddRange(New Object() {"Image", "Text", "Rectangle"})
        Me.De_Print_M_DG_Type.Name = "De_Print_M_DG_Type"
        Me.De_Print_M_DG_Type.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Print_M_DG_Type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'De_Print_M_DG_TextName
        '
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle63.NullValue = Nothing
        DataGridViewCellStyle63.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Print_M_DG_TextName.DefaultCellStyle = DataGridViewCellStyle63
        Me.De_Print_M_DG_TextName.HeaderText = "Text /ImageName.extn/PreFix"
        Me.De_Print_M_DG_TextName.Name = "De_Print_M_DG_TextName"
        Me.De_Print_M_DG_TextName.ToolTipText = "Printing Text or Prefix Contant,/Image Location"
        Me.De_Print_M_DG_TextName.Width = 200
        '
        'De_Print_M_DG_Method
        '
        Me.De_Print_M_DG_Method.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.De_Print_M_DG_Method.HeaderText = "Method"
        Me.De_Print_M_DG_Method.Items.AddRange(New Object() {"ALL", "M01", "M02", "M03", "M04", "M05", "M06"})
        Me.De_Print_M_DG_Method.Name = "De_Print_M_DG_Method"
        Me.De_Print_M_DG_Method.Width = 65
        '
        'De_Print_M_DG_Name
        '
        Me.De_Print_M_DG_Name.HeaderText = "Name"
        Me.De_Print_M_DG_Name.Name = "De_Print_M_DG_Name"
        Me.De_Print_M_DG_Name.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Print_M_DG_Name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Print_M_DG_Name.ToolTipText = "System Use for Total Field"
        '
        'De_Print_M_DG_Rectangle
        '
        Me.De_Print_M_DG_Rectangle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.De_Print_M_DG_Rectangle.HeaderText = "Rectangle"
        Me.De_Print_M_DG_Rectangle.Items.AddRange(New Object() {"", "Rectangle_Text"})
        Me.De_Print_M_DG_Rectangle.Name = "De_Print_M_DG_Rectangle"
        Me.De_Print_M_DG_Rectangle.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Print_M_DG_Rectangle.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Print_M_DG_Rectangle.Width = 50
        '
        'De_Print_M_DG_RsW_Data
        '
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.De_Print_M_DG_RsW_Data.DefaultCellStyle = DataGridViewCellStyle64
        Me.De_Print_M_DG_RsW_Data.HeaderText = "Rs_DATA"
        Me.De_Print_M_DG_RsW_Data.Items.AddRange(New Object() {"Amount in Words", "DATA", "Aligned DATA", "DATA_Rounded_2", "DATA_Rd-###,###", "DATA_Rd-#####.##", "DATA_Rd-###,###.##", "DATA_Rd-#####.###", "IN_#,##0.00", "IN_#,##0", "dd-MM-yyyy", "dd/MM/yyyy", "MM-yyyy", "ChkBoxTick"})
        Me.De_Print_M_DG_RsW_Data.Name = "De_Print_M_DG_RsW_Data"
        Me.De_Print_M_DG_RsW_Data.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Print_M_DG_RsW_Data.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Print_M_DG_RsW_Data.ToolTipText = "Formate Change"
        '
        'De_Print_M_DG_All_Page_LastPage
        '
        Me.De_Print_M_DG_All_Page_LastPage.HeaderText = "All / Last"
        Me.De_Print_M_DG_All_Page_LastPage.Items.AddRange(New Object() {"All Pages", "Last Page", "Last Page-EndRowControl", "All Pages-EndRowControl", "Add Iteam Row End Value", "Add Iteam+AddedRow End Value", "Add Iteam+AddedRow EV+LessRTL-Point", "First Page", "Footer ", "Footer-Except Last Page", "Footer- Last Page", "No Print"})
        Me.De_Print_M_DG_All_Page_LastPage.Name = "De_Print_M_DG_All_Page_LastPage"
        Me.De_Print_M_DG_All_Page_LastPage.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Print_M_DG_All_Page_LastPage.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Print_M_DG_All_Page_LastPage.ToolTipText = "Print as Required All pager / Last Page / No Print"
        '
        'De_Print_M_DG_PostFix
        '
        Me.De_Print_M_DG_PostFix.HeaderText = "PostFix"
        Me.De_Print_M_DG_PostFix.Name = "De_Print_M_DG_PostFix"
        Me.De_Print_M_DG_PostFix.ToolTipText = "Post fix Text Content"
        Me.De_Print_M_DG_PostFix.Width = 50
        '
        'De_Print_M_DG_X
        '
        Me.De_Print_M_DG_X.HeaderText = "X"
        Me.De_Print_M_DG_X.Name = "De_Print_M_DG_X"
        Me.De_Print_M_DG_X.ToolTipText = "X Location "
        Me.De_Print_M_DG_X.Width = 40
        '
        'De_Print_M_DG_Y
        '
        Me.De_Print_M_DG_Y.HeaderText = "Y"
        Me.De_Print_M_DG_Y.Name = "De_Print_M_DG_Y"
        Me.De_Print_M_DG_Y.ToolTipText = "Y Location"
        Me.De_Print_M_DG_Y.Width = 40
        '
        'De_Print_M_DG_Width
        '
        Me.De_Print_M_DG_Width.HeaderText = "W/X2"
        Me.De_Print_M_DG_Width.Name = "De_Print_M_DG_Width"
        Me.De_Print_M_DG_Width.ToolTipText = "Width / X2 Location for Line"
        Me.De_Print_M_DG_Width.Width = 40
        '
        'De_Print_M_DG_Height
        '
        Me.De_Print_M_DG_Height.HeaderText = "H/Y2"
        Me.De_Print_M_DG_Height.Name = "De_Print_M_DG_Height"
        Me.De_Print_M_DG_Height.ToolTipText = "Height / Y2 location for Line"
        Me.De_Print_M_DG_Height.Width = 40
        '
        'De_Print_M_DG_FontSize
        '
        Me.De_Print_M_DG_FontSize.HeaderText = "Font Size"
        Me.De_Print_M_DG_FontSize.Name = "De_Print_M_DG_FontSize"
        Me.De_Print_M_DG_FontSize.Width = 40
        '
        'De_Print_M_DG_Font
        '
        Me.De_Print_M_DG_Font.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.De_Print_M_DG_Font.HeaderText = "Font Name"
        Me.De_Print_M_DG_Font.Name = "De_Print_M_DG_Font"
        Me.De_Print_M_DG_Font.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Print_M_DG_Font.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Print_M_DG_Font.ToolTipText = "Font as per Control Panel"
        Me.De_Print_M_DG_Font.Width = 70
        '
        'De_Print_M_DG_FontStyle
        '
        Me.De_Print_M_DG_FontStyle.HeaderText = "Font Style"
        Me.De_Print_M_DG_FontStyle.Items.AddRange(New Object() {"Bold", "Regular", "Italic", "Strikeout", "Underline", "Bold-Underline", "Regular-Underline", "Italic-Underline"})
        Me.De_Print_M_DG_FontStyle.Name = "De_Print_M_DG_FontStyle"
        Me.De_Print_M_DG_FontStyle.Width = 70
        '
        'De_Print_M_DG_FontColor
        '
        Me.De_Print_M_DG_FontColor.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.De_Print_M_DG_FontColor.HeaderText = "Font Color"
        Me.De_Print_M_DG_FontColor.Items.AddRange(New Object() {"#000000", "#FFFFFF", "#B0171F", "#DC143C", "#FFB6C1", "#FFAEB9", "#EEA2AD", "#CD8C95", "#8B5F65", "#FFC0CB", "#FFB5C5", "#EEA9B8", "#CD919E", "#8B636C", "#DB7093", "#FF82AB", "#EE799F", "#CD6889", "#8B475D", "#FFF0F5", "#EEE0E5", "#CDC1C5", "#8B8386", "#FF3E96", "#EE3A8C", "#CD3278", "#8B2252", "#FF69B4", "#FF6EB4", "#EE6AA7", "#CD6090", "#8B3A62", "#872657", "#FF1493", "#EE1289", "#CD1076", "#8B0A50", "#FF34B3", "#EE30A7", "#CD2990", "#8B1C62", "#C71585", "#D02090", "#DA70D6", "#FF83FA", "#EE7AE9", "#CD69C9", "#8B4789", "#D8BFD8", "#FFE1FF", "#EED2EE", "#CDB5CD", "#8B7B8B", "#FFBBFF", "#EEAEEE", "#CD96CD", "#8B668B", "#DDA0DD", "#EE82EE", "#FF00FF", "#EE00EE", "#CD00CD", "#8B008B", "#800080", "#BA55D3", "#E066FF", "#D15FEE", "#B452CD", "#7A378B", "#9400D3", "#9932CC", "#BF3EFF", "#B23AEE", "#9A32CD", "#68228B", "#4B0082", "#8A2BE2", "#9B30FF", "#912CEE", "#7D26CD", "#551A8B", "#9370DB", "#AB82FF", "#9F79EE", "#8968CD", "#5D478B", "#483D8B", "#8470FF", "#7B68EE", "#6A5ACD", "#836FFF", "#7A67EE", "#6959CD", "#473C8B", "#F8F8FF", "#E6E6FA", "#0000FF", "#0000EE", "#0000CD", "#00008B", "#000080", "#191970", "#3D59AB", "#4169E1", "#4876FF", "#436EEE", "#3A5FCD", "#27408B", "#6495ED", "#B0C4DE", "#CAE1FF", "#BCD2EE", "#A2B5CD", "#6E7B8B", "#778899", "#708090", "#C6E2FF", "#B9D3EE", "#9FB6CD", "#6C7B8B", "#1E90FF", "#1C86EE", "#1874CD", "#104E8B", "#F0F8FF", "#4682B4", "#63B8FF", "#5CACEE", "#4F94CD", "#36648B", "#87CEFA", "#B0E2FF", "#A4D3EE", "#8DB6CD", "#607B8B", "#87CEFF", "#7EC0EE", "#6CA6CD", "#4A708B", "#87CEEB", "#00BFFF", "#00B2EE", "#009ACD", "#00688B", "#33A1C9", "#ADD8E6", "#BFEFFF", "#B2DFEE", "#9AC0CD", "#68838B", "#B0E0E6", "#98F5FF", "#8EE5EE", "#7AC5CD", "#53868B", "#00F5FF", "#00E5EE", "#00C5CD", "#00868B", "#5F9EA0", "#00CED1", "#F0FFFF", "#E0EEEE", "#C1CDCD", "#838B8B", "#E0FFFF", "#D1EEEE", "#B4CDCD", "#7A8B8B", "#BBFFFF", "#AEEEEE", "#96CDCD", "#668B8B", "#2F4F4F", "#97FFFF", "#8DEEEE", "#79CDCD", "#528B8B", "#00FFFF", "#00EEEE", "#00CDCD", "#008B8B", "#008080", "#48D1CC", "#20B2AA", "#03A89E", "#40E0D0", "#808A87", "#00C78C", "#7FFFD4", "#76EEC6", "#66CDAA", "#458B74", "#00FA9A", "#F5FFFA", "#00FF7F", "#00EE76", "#00CD66", "#008B45", "#3CB371", "#54FF9F", "#4EEE94", "#43CD80", "#2E8B57", "#00C957", "#BDFCC9", "#3D9140", "#F0FFF0", "#E0EEE0", "#C1CDC1", "#838B83", "#8FBC8F", "#C1FFC1", "#B4EEB4", "#9BCD9B", "#698B69", "#98FB98", "#9AFF9A", "#90EE90", "#7CCD7C", "#548B54", "#32CD32", "#228B22", "#00FF00", "#00EE00", "#00CD00", "#008B00", "#008000", "#006400", "#308014", "#7CFC00", "#7FFF00", "#76EE00", "#66CD00", "#458B00", "#ADFF2F", "#CAFF70", "#BCEE68", "#A2CD5A", "#6E8B3D", "#556B2F", "#6B8E23", "#C0FF3E", "#B3EE3A", "#9ACD32", "#698B22", "#FFFFF0", "#EEEEE0", "#CDCDC1", "#8B8B83", "#F5F5DC", "#FFFFE0", "#EEEED1", "#CDCDB4", "#8B8B7A", "#FAFAD2", "#FFFF00", "#EEEE00", "#CDCD00", "#8B8B00", "#808069", "#808000", "#BDB76B", "#FFF68F", "#EEE685", "#CDC673", "#8B864E", "#F0E68C", "#EEE8AA", "#FFFACD", "#EEE9BF", "#CDC9A5", "#8B8970", "#FFEC8B", "#EEDC82", "#CDBE70", "#8B814C", "#E3CF57", "#FFD700", "#EEC900", "#CDAD00", "#8B7500", "#FFF8DC", "#EEE8CD", "#CDC8B1", "#8B8878", "#DAA520", "#FFC125", "#EEB422", "#CD9B1D", "#8B6914", "#B8860B", "#FFB90F", "#EEAD0E", "#CD950C", "#8B6508", "#FFA500", "#EE9A00", "#CD8500", "#8B5A00", "#FFFAF0", "#FDF5E6", "#F5DEB3", "#FFE7BA", "#EED8AE", "#CDBA96", "#8B7E66", "#FFE4B5", "#FFEFD5", "#FFEBCD", "#FFDEAD", "#EECFA1", "#CDB38B", "#8B795E", "#FCE6C9", "#D2B48C", "#9C661F", "#FF9912", "#FAEBD7", "#FFEFDB", "#EEDFCC", "#CDC0B0", "#8B8378", "#DEB887", "#FFD39B", "#EEC591", "#CDAA7D", "#8B7355", "#FFE4C4", "#EED5B7", "#CDB79E", "#8B7D6B", "#E3A869", "#ED9121", "#FF8C00", "#FF7F00", "#EE7600", "#CD6600", "#8B4500", "#FF8000", "#FFA54F", "#EE9A49", "#CD853F", "#8B5A2B", "#FAF0E6", "#FFDAB9", "#EECBAD", "#CDAF95", "#8B7765", "#FFF5EE", "#EEE5DE", "#CDC5BF", "#8B8682", "#F4A460", "#C76114", "#D2691E", "#FF7F24", "#EE7621", "#CD661D", "#8B4513", "#292421", "#FF7D40", "#FF6103", "#8A360F", "#A0522D", "#FF8247", "#EE7942", "#CD6839", "#8B4726", "#FFA07A", "#EE9572", "#CD8162", "#8B5742", "#FF7F50", "#FF4500", "#EE4000", "#CD3700", "#8B2500", "#5E2612", "#E9967A", "#FF8C69", "#EE8262", "#CD7054", "#8B4C39", "#FF7256", "#EE6A50", "#CD5B45", "#8B3E2F", "#8A3324", "#FF6347", "#EE5C42", "#CD4F39", "#8B3626", "#FA8072", "#FFE4E1", "#EED5D2", "#CDB7B5", "#8B7D7B", "#FFFAFA", "#EEE9E9", "#CDC9C9", "#8B8989", "#BC8F8F", "#FFC1C1", "#EEB4B4", "#CD9B9B", "#8B6969", "#F08080", "#CD5C5C", "#FF6A6A", "#EE6363", "#8B3A3A", "#CD5555", "#A52A2A", "#FF4040", "#EE3B3B", "#CD3333", "#8B2323", "#B22222", "#FF3030", "#EE2C2C", "#CD2626", "#8B1A1A", "#FF0000", "#EE0000", "#CD0000", "#8B0000", "#800000", "#8E388E", "#7171C6", "#7D9EC0", "#388E8E", "#71C671", "#8E8E38", "#C5C1AA", "#C67171", "#555555", "#1E1E1E", "#282828", "#515151", "#5B5B5B", "#848484", "#8E8E8E", "#AAAAAA", "#B7B7B7", "#C1C1C1", "#EAEAEA", "#F4F4F4", "#FFFFFF", "#F5F5F5", "#DCDCDC", "#D3D3D3", "#C0C0C0", "#A9A9A9", "#808080", "#696969", "#000000", "#FCFCFC", "#FAFAFA", "#F7F7F7", "#F5F5F5", "#F2F2F2", "#F0F0F0", "#EDEDED", "#EBEBEB", "#E8E8E8", "#E5E5E5", "#E3E3E3", "#E0E0E0", "#DEDEDE", "#DBDBDB", "#D9D9D9", "#D6D6D6", "#D4D4D4", "#D1D1D1", "#CFCFCF", "#CCCCCC", "#C9C9C9", "#C7C7C7", "#C4C4C4", "#C2C2C2", "#BFBFBF", "#BDBDBD", "#BABABA", "#B8B8B8", "#B5B5B5", "#B3B3B3", "#B0B0B0", "#ADADAD", "#ABABAB", "#A8A8A8", "#A6A6A6", "#A3A3A3", "#A1A1A1", "#9E9E9E", "#9C9C9C", "#999999", "#969696", "#949494", "#919191", "#8F8F8F", "#8C8C8C", "#8A8A8A", "#878787", "#858585", "#828282", "#7F7F7F", "#7D7D7D", "#7A7A7A", "#787878", "#757575", "#737373", "#707070", "#6E6E6E", "#6B6B6B", "#696969", "#666666", "#636363", "#616161", "#5E5E5E", "#5C5C5C", "#595959", "#575757", "#545454", "#525252", "#4F4F4F", "#4D4D4D", "#4A4A4A", "#474747", "#454545", "#424242", "#404040", "#3D3D3D", "#3B3B3B", "#383838", "#363636", "#333333", "#303030", "#2E2E2E", "#2B2B2B", "#292929", "#262626", "#242424", "#212121", "#1F1F1F", "#1C1C1C", "#1A1A1A", "#171717", "#141414", "#121212", "#0F0F0F", "#0D0D0D", "#0A0A0A", "#080808", "#050505", "#030303"})
        Me.De_Print_M_DG_FontColor.Name = "De_Print_M_DG_FontColor"
        Me.De_Print_M_DG_FontColor.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Print_M_DG_FontColor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Print_M_DG_FontColor.Width = 80
        '
        'De_Print_M_DG_BG_Color
        '
        Me.De_Print_M_DG_BG_Color.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.De_Print_M_DG_BG_Color.DisplayStyleForCurrentCellOnly = True
        Me.De_Print_M_DG_BG_Color.HeaderText = "BG Color"
    End Sub

End Class
