Partial Class MasterItem
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle196 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle197 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle200 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle201 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.De_Print_M_DG_BG_Color.Items.AddRange(New Object() {"#000000", "#FFFFFF", "#00FFFFFF", "#B0171F", "#DC143C", "#FFB6C1", "#FFAEB9", "#EEA2AD", "#CD8C95", "#8B5F65", "#FFC0CB", "#FFB5C5", "#EEA9B8", "#CD919E", "#8B636C", "#DB7093", "#FF82AB", "#EE799F", "#CD6889", "#8B475D", "#FFF0F5", "#EEE0E5", "#CDC1C5", "#8B8386", "#FF3E96", "#EE3A8C", "#CD3278", "#8B2252", "#FF69B4", "#FF6EB4", "#EE6AA7", "#CD6090", "#8B3A62", "#872657", "#FF1493", "#EE1289", "#CD1076", "#8B0A50", "#FF34B3", "#EE30A7", "#CD2990", "#8B1C62", "#C71585", "#D02090", "#DA70D6", "#FF83FA", "#EE7AE9", "#CD69C9", "#8B4789", "#D8BFD8", "#FFE1FF", "#EED2EE", "#CDB5CD", "#8B7B8B", "#FFBBFF", "#EEAEEE", "#CD96CD", "#8B668B", "#DDA0DD", "#EE82EE", "#FF00FF", "#EE00EE", "#CD00CD", "#8B008B", "#800080", "#BA55D3", "#E066FF", "#D15FEE", "#B452CD", "#7A378B", "#9400D3", "#9932CC", "#BF3EFF", "#B23AEE", "#9A32CD", "#68228B", "#4B0082", "#8A2BE2", "#9B30FF", "#912CEE", "#7D26CD", "#551A8B", "#9370DB", "#AB82FF", "#9F79EE", "#8968CD", "#5D478B", "#483D8B", "#8470FF", "#7B68EE", "#6A5ACD", "#836FFF", "#7A67EE", "#6959CD", "#473C8B", "#F8F8FF", "#E6E6FA", "#0000FF", "#0000EE", "#0000CD", "#00008B", "#000080", "#191970", "#3D59AB", "#4169E1", "#4876FF", "#436EEE", "#3A5FCD", "#27408B", "#6495ED", "#B0C4DE", "#CAE1FF", "#BCD2EE", "#A2B5CD", "#6E7B8B", "#778899", "#708090", "#C6E2FF", "#B9D3EE", "#9FB6CD", "#6C7B8B", "#1E90FF", "#1C86EE", "#1874CD", "#104E8B", "#F0F8FF", "#4682B4", "#63B8FF", "#5CACEE", "#4F94CD", "#36648B", "#87CEFA", "#B0E2FF", "#A4D3EE", "#8DB6CD", "#607B8B", "#87CEFF", "#7EC0EE", "#6CA6CD", "#4A708B", "#87CEEB", "#00BFFF", "#00B2EE", "#009ACD", "#00688B", "#33A1C9", "#ADD8E6", "#BFEFFF", "#B2DFEE", "#9AC0CD", "#68838B", "#B0E0E6", "#98F5FF", "#8EE5EE", "#7AC5CD", "#53868B", "#00F5FF", "#00E5EE", "#00C5CD", "#00868B", "#5F9EA0", "#00CED1", "#F0FFFF", "#E0EEEE", "#C1CDCD", "#838B8B", "#E0FFFF", "#D1EEEE", "#B4CDCD", "#7A8B8B", "#BBFFFF", "#AEEEEE", "#96CDCD", "#668B8B", "#2F4F4F", "#97FFFF", "#8DEEEE", "#79CDCD", "#528B8B", "#00FFFF", "#00EEEE", "#00CDCD", "#008B8B", "#008080", "#48D1CC", "#20B2AA", "#03A89E", "#40E0D0", "#808A87", "#00C78C", "#7FFFD4", "#76EEC6", "#66CDAA", "#458B74", "#00FA9A", "#F5FFFA", "#00FF7F", "#00EE76", "#00CD66", "#008B45", "#3CB371", "#54FF9F", "#4EEE94", "#43CD80", "#2E8B57", "#00C957", "#BDFCC9", "#3D9140", "#F0FFF0", "#E0EEE0", "#C1CDC1", "#838B83", "#8FBC8F", "#C1FFC1", "#B4EEB4", "#9BCD9B", "#698B69", "#98FB98", "#9AFF9A", "#90EE90", "#7CCD7C", "#548B54", "#32CD32", "#228B22", "#00FF00", "#00EE00", "#00CD00", "#008B00", "#008000", "#006400", "#308014", "#7CFC00", "#7FFF00", "#76EE00", "#66CD00", "#458B00", "#ADFF2F", "#CAFF70", "#BCEE68", "#A2CD5A", "#6E8B3D", "#556B2F", "#6B8E23", "#C0FF3E", "#B3EE3A", "#9ACD32", "#698B22", "#FFFFF0", "#EEEEE0", "#CDCDC1", "#8B8B83", "#F5F5DC", "#FFFFE0", "#EEEED1", "#CDCDB4", "#8B8B7A", "#FAFAD2", "#FFFF00", "#EEEE00", "#CDCD00", "#8B8B00", "#808069", "#808000", "#BDB76B", "#FFF68F", "#EEE685", "#CDC673", "#8B864E", "#F0E68C", "#EEE8AA", "#FFFACD", "#EEE9BF", "#CDC9A5", "#8B8970", "#FFEC8B", "#EEDC82", "#CDBE70", "#8B814C", "#E3CF57", "#FFD700", "#EEC900", "#CDAD00", "#8B7500", "#FFF8DC", "#EEE8CD", "#CDC8B1", "#8B8878", "#DAA520", "#FFC125", "#EEB422", "#CD9B1D", "#8B6914", "#B8860B", "#FFB90F", "#EEAD0E", "#CD950C", "#8B6508", "#FFA500", "#EE9A00", "#CD8500", "#8B5A00", "#FFFAF0", "#FDF5E6", "#F5DEB3", "#FFE7BA", "#EED8AE", "#CDBA96", "#8B7E66", "#FFE4B5", "#FFEFD5", "#FFEBCD", "#FFDEAD", "#EECFA1", "#CDB38B", "#8B795E", "#FCE6C9", "#D2B48C", "#9C661F", "#FF9912", "#FAEBD7", "#FFEFDB", "#EEDFCC", "#CDC0B0", "#8B8378", "#DEB887", "#FFD39B", "#EEC591", "#CDAA7D", "#8B7355", "#FFE4C4", "#EED5B7", "#CDB79E", "#8B7D6B", "#E3A869", "#ED9121", "#FF8C00", "#FF7F00", "#EE7600", "#CD6600", "#8B4500", "#FF8000", "#FFA54F", "#EE9A49", "#CD853F", "#8B5A2B", "#FAF0E6", "#FFDAB9", "#EECBAD", "#CDAF95", "#8B7765", "#FFF5EE", "#EEE5DE", "#CDC5BF", "#8B8682", "#F4A460", "#C76114", "#D2691E", "#FF7F24", "#EE7621", "#CD661D", "#8B4513", "#292421", "#FF7D40", "#FF6103", "#8A360F", "#A0522D", "#FF8247", "#EE7942", "#CD6839", "#8B4726", "#FFA07A", "#EE9572", "#CD8162", "#8B5742", "#FF7F50", "#FF4500", "#EE4000", "#CD3700", "#8B2500", "#5E2612", "#E9967A", "#FF8C69", "#EE8262", "#CD7054", "#8B4C39", "#FF7256", "#EE6A50", "#CD5B45", "#8B3E2F", "#8A3324", "#FF6347", "#EE5C42", "#CD4F39", "#8B3626", "#FA8072", "#FFE4E1", "#EED5D2", "#CDB7B5", "#8B7D7B", "#FFFAFA", "#EEE9E9", "#CDC9C9", "#8B8989", "#BC8F8F", "#FFC1C1", "#EEB4B4", "#CD9B9B", "#8B6969", "#F08080", "#CD5C5C", "#FF6A6A", "#EE6363", "#8B3A3A", "#CD5555", "#A52A2A", "#FF4040", "#EE3B3B", "#CD3333", "#8B2323", "#B22222", "#FF3030", "#EE2C2C", "#CD2626", "#8B1A1A", "#FF0000", "#EE0000", "#CD0000", "#8B0000", "#800000", "#8E388E", "#7171C6", "#7D9EC0", "#388E8E", "#71C671", "#8E8E38", "#C5C1AA", "#C67171", "#555555", "#1E1E1E", "#282828", "#515151", "#5B5B5B", "#848484", "#8E8E8E", "#AAAAAA", "#B7B7B7", "#C1C1C1", "#EAEAEA", "#F4F4F4", "#FFFFFF", "#F5F5F5", "#DCDCDC", "#D3D3D3", "#C0C0C0", "#A9A9A9", "#808080", "#696969", "#000000", "#FCFCFC", "#FAFAFA", "#F7F7F7", "#F5F5F5", "#F2F2F2", "#F0F0F0", "#EDEDED", "#EBEBEB", "#E8E8E8", "#E5E5E5", "#E3E3E3", "#E0E0E0", "#DEDEDE", "#DBDBDB", "#D9D9D9", "#D6D6D6", "#D4D4D4", "#D1D1D1", "#CFCFCF", "#CCCCCC", "#C9C9C9", "#C7C7C7", "#C4C4C4", "#C2C2C2", "#BFBFBF", "#BDBDBD", "#BABABA", "#B8B8B8", "#B5B5B5", "#B3B3B3", "#B0B0B0", "#ADADAD", "#ABABAB", "#A8A8A8", "#A6A6A6", "#A3A3A3", "#A1A1A1", "#9E9E9E", "#9C9C9C", "#999999", "#969696", "#949494", "#919191", "#8F8F8F", "#8C8C8C", "#8A8A8A", "#878787", "#858585", "#828282", "#7F7F7F", "#7D7D7D", "#7A7A7A", "#787878", "#757575", "#737373", "#707070", "#6E6E6E", "#6B6B6B", "#696969", "#666666", "#636363", "#616161", "#5E5E5E", "#5C5C5C", "#595959", "#575757", "#545454", "#525252", "#4F4F4F", "#4D4D4D", "#4A4A4A", "#474747", "#454545", "#424242", "#404040", "#3D3D3D", "#3B3B3B", "#383838", "#363636", "#333333", "#303030", "#2E2E2E", "#2B2B2B", "#292929", "#262626", "#242424", "#212121", "#1F1F1F", "#1C1C1C", "#1A1A1A", "#171717", "#141414", "#121212", "#0F0F0F", "#0D0D0D", "#0A0A0A", "#080808", "#050505", "#030303"})
        Me.De_Print_M_DG_BG_Color.Name = "De_Print_M_DG_BG_Color"
        Me.De_Print_M_DG_BG_Color.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Print_M_DG_BG_Color.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Print_M_DG_BG_Color.Width = 70
        Me.De_Print_M_DG_Alignment.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.De_Print_M_DG_Alignment.HeaderText = "Alignment"
        Me.De_Print_M_DG_Alignment.Items.AddRange(New Object() {"Center", "Far", "Near"})
        Me.De_Print_M_DG_Alignment.Name = "De_Print_M_DG_Alignment"
        Me.De_Print_M_DG_Alignment.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Print_M_DG_Alignment.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Print_M_DG_Alignment.Width = 70
        Me.De_Print_M_DG_RowAdj.HeaderText = "RowAdj"
        Me.De_Print_M_DG_RowAdj.Name = "De_Print_M_DG_RowAdj"
        Me.De_Print_M_DG_RowAdj.Width = 50
        Me.De_Print_M_DG_SL.HeaderText = "Sort"
        Me.De_Print_M_DG_SL.Name = "De_Print_M_DG_SL"
        Me.De_Print_M_DG_SL.Width = 40
        Me.De_Print_M_DG_FileLocation.HeaderText = "FileLocation"
        Me.De_Print_M_DG_FileLocation.Name = "De_Print_M_DG_FileLocation"
        '
        'Viw_Button
        '
        Me.Viw_Button.Location = New System.Drawing.Point(123, 223)
        Me.Viw_Button.Name = "Viw_Button"
        Me.Viw_Button.Size = New System.Drawing.Size(114, 31)
        Me.Viw_Button.TabIndex = 1
        Me.Viw_Button.Text = "View Barcode"
        Me.Viw_Button.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(892, 742)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(892, 742)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(892, 742)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Location = New System.Drawing.Point(4, 25)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(892, 742)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Location = New System.Drawing.Point(4, 25)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(892, 742)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "TabPage10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'HSN_HelpGroupBox1
        '
        Me.HSN_HelpGroupBox1.BackColor = System.Drawing.Color.White
        Me.HSN_HelpGroupBox1.Controls.Add(Me.Label59)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.MM_Name)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.Label60)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.MM_Cess)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.Label61)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.MM_A_Cess)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.HSNSAC_Cbx)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.HSNorSAC_LB)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.HSNT_Original_DataGridView)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.HSNT_DataGridView2)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.MM_SaveHSN)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.Label51)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.MM_IGST)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.Label50)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.MM_SGST)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.Label49)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.MM_CGST)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.CloseHsnButton8)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.HSN_LB)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.Help_HSNText)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.Label35)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.Help_Hsn_SerName)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.HsnSac_DataGridView)
        Me.HSN_HelpGroupBox1.Controls.Add(Me.HSN_Help_DataGridView1)
        Me.HSN_HelpGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HSN_HelpGroupBox1.Location = New System.Drawing.Point(518, 441)
        Me.HSN_HelpGroupBox1.Name = "HSN_HelpGroupBox1"
        Me.HSN_HelpGroupBox1.Size = New System.Drawing.Size(724, 326)
        Me.HSN_HelpGroupBox1.TabIndex = 301
        Me.HSN_HelpGroupBox1.TabStop = False
        Me.HSN_HelpGroupBox1.Text = "HSN Help"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(1096, 23)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(45, 15)
        Me.Label59.TabIndex = 444
        Me.Label59.Text = "Name"
        '
        'MM_Name
        '
        Me.MM_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MM_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MM_Name.Location = New System.Drawing.Point(1141, 20)
        Me.MM_Name.Name = "MM_Name"
        Me.MM_Name.Size = New System.Drawing.Size(180, 21)
        Me.MM_Name.TabIndex = 443
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(999, 22)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(38, 15)
        Me.Label60.TabIndex = 442
        Me.Label60.Text = "Cess"
        '
        'MM_Cess
        '
        Me.MM_Cess.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MM_Cess.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MM_Cess.Location = New System.Drawing.Point(1042, 20)
        Me.MM_Cess.Name = "MM_Cess"
        Me.MM_Cess.Size = New System.Drawing.Size(49, 21)
        Me.MM_Cess.TabIndex = 441
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(893, 23)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(54, 15)
        Me.Label61.TabIndex = 440
        Me.Label61.Text = "A_Cess"
        '
        'MM_A_Cess
        '
        Me.MM_A_Cess.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MM_A_Cess.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MM_A_Cess.Location = New System.Drawing.Point(950, 20)
        Me.MM_A_Cess.Name = "MM_A_Cess"
        Me.MM_A_Cess.Size = New System.Drawing.Size(43, 21)
        Me.MM_A_Cess.TabIndex = 439
        '
        'HSNSAC_Cbx
        '
        Me.HSNSAC_Cbx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HSNSAC_Cbx.FormattingEnabled = True
        Me.HSNSAC_Cbx.Items.AddRange(New Object() {"HSN", "SAC"})
        Me.HSNSAC_Cbx.Location = New System.Drawing.Point(828, 21)
        Me.HSNSAC_Cbx.Name = "HSNSAC_Cbx"
        Me.HSNSAC_Cbx.Size = New System.Drawing.Size(59, 21)
        Me.HSNSAC_Cbx.Sorted = True
        Me.HSNSAC_Cbx.TabIndex = 433
        Me.HSNSAC_Cbx.Text = "HSN"
        Me.HSNSAC_Cbx.Visible = False
        '
        'HSNorSAC_LB
        '
        Me.HSNorSAC_LB.AutoSize = True
        Me.HSNorSAC_LB.ForeColor = System.Drawing.Color.Black
        Me.HSNorSAC_LB.Location = New System.Drawing.Point(498, 69)
        Me.HSNorSAC_LB.Name = "HSNorSAC_LB"
        Me.HSNorSAC_LB.Size = New System.Drawing.Size(43, 20)
        Me.HSNorSAC_LB.TabIndex = 432
        Me.HSNorSAC_LB.Text = "HSN"
        '
        'HSNT_Original_DataGridView
        '
        Me.HSNT_Original_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HSNT_Original_DataGridView.Location = New System.Drawing.Point(50, 251)
        Me.HSNT_Original_DataGridView.Name = "HSNT_Original_DataGridView"
        Me.HSNT_Original_DataGridView.Size = New System.Drawing.Size(618, 179)
        Me.HSNT_Original_DataGridView.TabIndex = 431
        Me.HSNT_Original_DataGridView.Visible = False
        '
        'HSNT_DataGridView2
        '
        Me.HSNT_DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HSNT_DataGridView2.Location = New System.Drawing.Point(498, 43)
        Me.HSNT_DataGridView2.Name = "HSNT_DataGridView2"
        Me.HSNT_DataGridView2.Size = New System.Drawing.Size(95, 230)
        Me.HSNT_DataGridView2.TabIndex = 317
        Me.HSNT_DataGridView2.Visible = False
        '
        'MM_SaveHSN
        '
        Me.MM_SaveHSN.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MM_SaveHSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MM_SaveHSN.Location = New System.Drawing.Point(726, 17)
        Me.MM_SaveHSN.Name = "MM_SaveHSN"
        Me.MM_SaveHSN.Size = New System.Drawing.Size(90, 26)
        Me.MM_SaveHSN.TabIndex = 316
        Me.MM_SaveHSN.TabStop = False
        Me.MM_SaveHSN.Text = "Save HSN"
        Me.MM_SaveHSN.UseVisualStyleBackColor = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(626, 22)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(38, 15)
        Me.Label51.TabIndex = 315
        Me.Label51.Text = "IGST"
        '
        'MM_IGST
        '
        Me.MM_IGST.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MM_IGST.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MM_IGST.Location = New System.Drawing.Point(665, 19)
        Me.MM_IGST.Name = "MM_IGST"
        Me.MM_IGST.Size = New System.Drawing.Size(47, 21)
        Me.MM_IGST.TabIndex = 314
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(529, 21)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(43, 15)
        Me.Label50.TabIndex = 313
        Me.Label50.Text = "SGST"
        '
        'MM_SGST
        '
        Me.MM_SGST.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MM_SGST.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MM_SGST.Location = New System.Drawing.Point(572, 19)
        Me.MM_SGST.Name = "MM_SGST"
        Me.MM_SGST.Size = New System.Drawing.Size(49, 21)
        Me.MM_SGST.TabIndex = 312
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(434, 22)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(43, 15)
        Me.Label49.TabIndex = 311
        Me.Label49.Text = "CGST"
        '
        'MM_CGST
        '
        Me.MM_CGST.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MM_CGST.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MM_CGST.Location = New System.Drawing.Point(480, 19)
        Me.MM_CGST.Name = "MM_CGST"
        Me.MM_CGST.Size = New System.Drawing.Size(43, 21)
        Me.MM_CGST.TabIndex = 310
        '
        'CloseHsnButton8
        '
        Me.CloseHsnButton8.BackColor = System.Drawing.Color.Red
        Me.CloseHsnButton8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseHsnButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseHsnButton8.Location = New System.Drawing.Point(4, 19)
        Me.CloseHsnButton8.Name = "CloseHsnButton8"
        Me.CloseHsnButton8.Size = New System.Drawing.Size(24, 23)
        Me.CloseHsnButton8.TabIndex = 309
        Me.CloseHsnButton8.Text = "X"
        Me.CloseHsnButton8.UseVisualStyleBackColor = False
        '
        'HSN_LB
        '
        Me.HSN_LB.AutoSize = True
        Me.HSN_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HSN_LB.ForeColor = System.Drawing.Color.Black
        Me.HSN_LB.Location = New System.Drawing.Point(33, 22)
        Me.HSN_LB.Name = "HSN_LB"
        Me.HSN_LB.Size = New System.Drawing.Size(40, 15)
        Me.HSN_LB.TabIndex = 308
        Me.HSN_LB.Text = "Code"
        '
        'Help_HSNText
        '
        Me.Help_HSNText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Help_HSNText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Help_HSNText.Location = New System.Drawing.Point(108, 19)
        Me.Help_HSNText.Name = "Help_HSNText"
        Me.Help_HSNText.Size = New System.Drawing.Size(77, 21)
        Me.Help_HSNText.TabIndex = 307
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(197, 20)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(94, 15)
        Me.Label35.TabIndex = 306
        Me.Label35.Text = "Search Name"
        '
        'Help_Hsn_SerName
        '
        Me.Help_Hsn_SerName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Help_Hsn_SerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Help_Hsn_SerName.Location = New System.Drawing.Point(302, 19)
        Me.Help_Hsn_SerName.Name = "Help_Hsn_SerName"
        Me.Help_Hsn_SerName.Size = New System.Drawing.Size(122, 21)
        Me.Help_Hsn_SerName.TabIndex = 305
        '
        'HsnSac_DataGridView
        '
        Me.HsnSac_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HsnSac_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KHSNorSAC, Me.KCode, Me.KDesc, Me.KCGST, Me.KSGST, Me.KIGST, Me.KOther, Me.KCESS, Me.KConditon})
        Me.HsnSac_DataGridView.Location = New System.Drawing.Point(6, 50)
        Me.HsnSac_DataGridView.Name = "HsnSac_DataGridView"
        Me.HsnSac_DataGridView.ReadOnly = True
        Me.HsnSac_DataGridView.Size = New System.Drawing.Size(486, 136)
        Me.HsnSac_DataGridView.TabIndex = 304
        '
        'KHSNorSAC
        '
        Me.KHSNorSAC.HeaderText = "Line"
        Me.KHSNorSAC.Name = "KHSNorSAC"
        Me.KHSNorSAC.ReadOnly = True
        Me.KHSNorSAC.Width = 80
        '
        'KCode
        '
        Me.KCode.HeaderText = "HSN Code"
        Me.KCode.Name = "KCode"
        Me.KCode.ReadOnly = True
        Me.KCode.Width = 120
        '
        'KDesc
        '
        DataGridViewCellStyle196.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.KDesc.DefaultCellStyle = DataGridViewCellStyle196
        Me.KDesc.HeaderText = "Description"
        Me.KDesc.Name = "KDesc"
        Me.KDesc.ReadOnly = True
        Me.KDesc.Width = 600
        '
        'KCGST
        '
        Me.KCGST.HeaderText = "CGST"
        Me.KCGST.Name = "KCGST"
        Me.KCGST.ReadOnly = True
        Me.KCGST.Width = 60
        '
        'KSGST
        '
        Me.KSGST.HeaderText = "SGST"
        Me.KSGST.Name = "KSGST"
        Me.KSGST.ReadOnly = True
        Me.KSGST.Width = 60
        '
        'KIGST
        '
        Me.KIGST.HeaderText = "IGST"
        Me.KIGST.Name = "KIGST"
        Me.KIGST.ReadOnly = True
        Me.KIGST.Width = 60
        '
        'KOther
        '
        Me.KOther.HeaderText = "Other"
        Me.KOther.Name = "KOther"
        Me.KOther.ReadOnly = True
        Me.KOther.Width = 30
        '
        'KCESS
        '
        Me.KCESS.HeaderText = "Cess"
        Me.KCESS.Name = "KCESS"
        Me.KCESS.ReadOnly = True
        Me.KCESS.Width = 40
        '
        'KConditon
        '
        Me.KConditon.HeaderText = "Condition"
        Me.KConditon.Name = "KConditon"
        Me.KConditon.ReadOnly = True
        Me.KConditon.Width = 250
        '
        'HSN_Help_DataGridView1
        '
        Me.HSN_Help_DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HSN_Help_DataGridView1.Location = New System.Drawing.Point(6, 201)
        Me.HSN_Help_DataGridView1.Name = "HSN_Help_DataGridView1"
        Me.HSN_Help_DataGridView1.Size = New System.Drawing.Size(380, 108)
        Me.HSN_Help_DataGridView1.TabIndex = 0
        '
        'Setting_GroupBox1
        '
        Me.Setting_GroupBox1.BackColor = System.Drawing.Color.White
        Me.Setting_GroupBox1.Controls.Add(Me.ListBox4)
        Me.Setting_GroupBox1.Controls.Add(Me.BarCode_ListBox)
        Me.Setting_GroupBox1.Controls.Add(Me.Item_TabControl)
        Me.Setting_GroupBox1.Controls.Add(Me.Login_CheckBox)
        Me.Setting_GroupBox1.Controls.Add(Me.CloseSettingButton)
        Me.Setting_GroupBox1.Controls.Add(Me.SaveSettingButton)
        Me.Setting_GroupBox1.Controls.Add(Me.Set_Sub_LB)
        Me.Setting_GroupBox1.Controls.Add(Me.Set_Main_LB)
        Me.Setting_GroupBox1.Controls.Add(Me.HelpListBox_01)
        Me.Setting_GroupBox1.Controls.Add(Me.HelpDataGridView)
        Me.Setting_GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Setting_GroupBox1.Location = New System.Drawing.Point(1080, 99)
        Me.Setting_GroupBox1.Name = "Setting_GroupBox1"
        Me.Setting_GroupBox1.Size = New System.Drawing.Size(493, 605)
        Me.Setting_GroupBox1.TabIndex = 302
        Me.Setting_GroupBox1.TabStop = False
        Me.Setting_GroupBox1.Text = "Setting"
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.ItemHeight = 16
        Me.ListBox4.Location = New System.Drawing.Point(700, 118)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(120, 212)
        Me.ListBox4.TabIndex = 427
        Me.ListBox4.Visible = False
        '
        'BarCode_ListBox
        '
        Me.BarCode_ListBox.FormattingEnabled = True
        Me.BarCode_ListBox.ItemHeight = 16
        Me.BarCode_ListBox.Location = New System.Drawing.Point(515, 118)
        Me.BarCode_ListBox.Name = "BarCode_ListBox"
        Me.BarCode_ListBox.Size = New System.Drawing.Size(120, 212)
        Me.BarCode_ListBox.TabIndex = 426
        Me.BarCode_ListBox.Visible = False
        '
        'Item_TabControl
        '
        Me.Item_TabControl.Controls.Add(Me.ItemColTabPage)
        Me.Item_TabControl.Controls.Add(Me.ItemOtherTabPage)
        Me.Item_TabControl.Location = New System.Drawing.Point(9, 45)
        Me.Item_TabControl.Name = "Item_TabControl"
        Me.Item_TabControl.SelectedIndex = 0
        Me.Item_TabControl.Size = New System.Drawing.Size(672, 487)
        Me.Item_TabControl.TabIndex = 425
        '
        'ItemColTabPage
        '
        Me.ItemColTabPage.Controls.Add(Me.Setting_DataGridView)
        Me.ItemColTabPage.Location = New System.Drawing.Point(4, 25)
        Me.ItemColTabPage.Name = "ItemColTabPage"
        Me.ItemColTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.ItemColTabPage.Size = New System.Drawing.Size(664, 458)
        Me.ItemColTabPage.TabIndex = 0
        Me.ItemColTabPage.Text = "Item Columns"
        Me.ItemColTabPage.UseVisualStyleBackColor = True
        '
        'Setting_DataGridView
        '
        Me.Setting_DataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Setting_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Setting_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ST_DBName, Me.ST_DisplayName, Me.ST_Priority, Me.ST_HVisible, Me.ST_FVisible, Me.ST_Width})
        Me.Setting_DataGridView.Location = New System.Drawing.Point(4, 6)
        Me.Setting_DataGridView.Name = "Setting_DataGridView"
        Me.Setting_DataGridView.RowHeadersVisible = False
        Me.Setting_DataGridView.Size = New System.Drawing.Size(357, 158)
        Me.Setting_DataGridView.TabIndex = 220
        '
        'ST_DBName
        '
        Me.ST_DBName.HeaderText = "DBName"
        Me.ST_DBName.Name = "ST_DBName"
        Me.ST_DBName.ReadOnly = True
        '
        'ST_DisplayName
        '
        Me.ST_DisplayName.HeaderText = "DisplayName"
        Me.ST_DisplayName.Name = "ST_DisplayName"
        '
        'ST_Priority
        '
        Me.ST_Priority.HeaderText = "Priority"
        Me.ST_Priority.Name = "ST_Priority"
        Me.ST_Priority.Width = 50
        '
        'ST_HVisible
        '
        Me.ST_HVisible.HeaderText = "H_Visible"
        Me.ST_HVisible.Name = "ST_HVisible"
        '
        'ST_FVisible
        '
        Me.ST_FVisible.HeaderText = "F_Visble"
        Me.ST_FVisible.Name = "ST_FVisible"
        Me.ST_FVisible.Visible = False
        '
        'ST_Width
        '
        Me.ST_Width.HeaderText = "Width"
        Me.ST_Width.Name = "ST_Width"
        Me.ST_Width.ReadOnly = True
        '
        'ItemOtherTabPage
        '
        Me.ItemOtherTabPage.Controls.Add(Me.Restrict_Modification_CB)
        Me.ItemOtherTabPage.Controls.Add(Me.Label64)
        Me.ItemOtherTabPage.Controls.Add(Me.Default2ndHsn_tb)
        Me.ItemOtherTabPage.Controls.Add(Me.Delete_Button_Enable)
        Me.ItemOtherTabPage.Controls.Add(Me.Label63)
        Me.ItemOtherTabPage.Controls.Add(Me.DefaultHsn_Ref)
        Me.ItemOtherTabPage.Controls.Add(Me.Label62)
        Me.ItemOtherTabPage.Controls.Add(Me.DefaultHSN_TB)
        Me.ItemOtherTabPage.Controls.Add(Me.Add_TxtFile_Button)
        Me.ItemOtherTabPage.Controls.Add(Me.Rack_DG)
        Me.ItemOtherTabPage.Controls.Add(Me.Rack_Enable_CheckBox)
        Me.ItemOtherTabPage.Controls.Add(Me.SearchProductNameAnyPart_CB)
        Me.ItemOtherTabPage.Controls.Add(Me.Label55)
        Me.ItemOtherTabPage.Controls.Add(Me.TextBox_AutoDigitBarcode)
        Me.ItemOtherTabPage.Controls.Add(Me.CheckBox_AutoDigitBarcode)
        Me.ItemOtherTabPage.Controls.Add(Me.Label52)
        Me.ItemOtherTabPage.Controls.Add(Me.Label53)
        Me.ItemOtherTabPage.Controls.Add(Me.Set_Category_Select_TB)
        Me.ItemOtherTabPage.Controls.Add(Me.Set_Brand_Select_TB)
        Me.ItemOtherTabPage.Location = New System.Drawing.Point(4, 25)
        Me.ItemOtherTabPage.Name = "ItemOtherTabPage"
        Me.ItemOtherTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.ItemOtherTabPage.Size = New System.Drawing.Size(664, 458)
        Me.ItemOtherTabPage.TabIndex = 1
        Me.ItemOtherTabPage.Text = "Other"
        Me.ItemOtherTabPage.UseVisualStyleBackColor = True
        '
        'Restrict_Modification_CB
        '
        Me.Restrict_Modification_CB.AutoSize = True
        Me.Restrict_Modification_CB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Restrict_Modification_CB.Location = New System.Drawing.Point(240, 168)
        Me.Restrict_Modification_CB.Name = "Restrict_Modification_CB"
        Me.Restrict_Modification_CB.Size = New System.Drawing.Size(211, 19)
        Me.Restrict_Modification_CB.TabIndex = 443
        Me.Restrict_Modification_CB.TabStop = False
        Me.Restrict_Modification_CB.Text = "Restrict Product Modification"
        Me.ToolTip_ALL.SetToolTip(Me.Restrict_Modification_CB, "Enable Field 2 as Rack")
        Me.Restrict_Modification_CB.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(273, 133)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(60, 15)
        Me.Label64.TabIndex = 438
        Me.Label64.Text = "2ndHSN"
        '
        'Default2ndHsn_tb
        '
        Me.Default2ndHsn_tb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Default2ndHsn_tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Default2ndHsn_tb.Location = New System.Drawing.Point(337, 131)
        Me.Default2ndHsn_tb.MaxLength = 9
        Me.Default2ndHsn_tb.Name = "Default2ndHsn_tb"
        Me.Default2ndHsn_tb.Size = New System.Drawing.Size(109, 21)
        Me.Default2ndHsn_tb.TabIndex = 437
        '
        'Delete_Button_Enable
        '
        Me.Delete_Button_Enable.AutoSize = True
        Me.Delete_Button_Enable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delete_Button_Enable.Location = New System.Drawing.Point(9, 166)
        Me.Delete_Button_Enable.Name = "Delete_Button_Enable"
        Me.Delete_Button_Enable.Size = New System.Drawing.Size(205, 20)
        Me.Delete_Button_Enable.TabIndex = 436
        Me.Delete_Button_Enable.Text = "Item Delete Button Enable"
        Me.Delete_Button_Enable.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(202, 135)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(29, 15)
        Me.Label63.TabIndex = 435
        Me.Label63.Text = "Ref"
        '
        'DefaultHsn_Ref
        '
        Me.DefaultHsn_Ref.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DefaultHsn_Ref.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefaultHsn_Ref.Location = New System.Drawing.Point(235, 131)
        Me.DefaultHsn_Ref.Name = "DefaultHsn_Ref"
        Me.DefaultHsn_Ref.Size = New System.Drawing.Size(35, 21)
        Me.DefaultHsn_Ref.TabIndex = 434
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(6, 133)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(86, 15)
        Me.Label62.TabIndex = 433
        Me.Label62.Text = "Default HSN"
        '
        'DefaultHSN_TB
        '
        Me.DefaultHSN_TB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DefaultHSN_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefaultHSN_TB.Location = New System.Drawing.Point(93, 131)
        Me.DefaultHSN_TB.MaxLength = 9
        Me.DefaultHSN_TB.Name = "DefaultHSN_TB"
        Me.DefaultHSN_TB.Size = New System.Drawing.Size(109, 21)
        Me.DefaultHSN_TB.TabIndex = 432
        '
        'Add_TxtFile_Button
        '
        Me.Add_TxtFile_Button.Location = New System.Drawing.Point(382, 10)
        Me.Add_TxtFile_Button.Name = "Add_TxtFile_Button"
        Me.Add_TxtFile_Button.Size = New System.Drawing.Size(125, 27)
        Me.Add_TxtFile_Button.TabIndex = 431
        Me.Add_TxtFile_Button.Text = "Add  Txt Item"
        Me.Add_TxtFile_Button.UseVisualStyleBackColor = True
        '
        'Rack_DG
        '
        DataGridViewCellStyle200.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle200.BackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle200.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle200.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle200.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle200.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Rack_DG.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle200
        Me.Rack_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Rack_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RackNo, Me.RackName})
        DataGridViewCellStyle201.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle201.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle201.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle201.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle201.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle201.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle201.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Rack_DG.DefaultCellStyle = DataGridViewCellStyle201
        Me.Rack_DG.EnableHeadersVisualStyles = False
        Me.Rack_DG.Location = New System.Drawing.Point(28, 214)
        Me.Rack_DG.Name = "Rack_DG"
        DataGridViewCellStyle197.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle197.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle197.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle197.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle197.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle197.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle197.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Rack_DG.RowHeadersDefaultCellStyle = DataGridViewCellStyle197
        Me.Rack_DG.RowHeadersVisible = False
        Me.Rack_DG.RowTemplate.Height = 24
        Me.Rack_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Rack_DG.Size = New System.Drawing.Size(346, 238)
        Me.Rack_DG.TabIndex = 430
        Me.Rack_DG.TabStop = False
        '
        'RackNo
        '
        Me.RackNo.HeaderText = "RackNo"
        Me.RackNo.Name = "RackNo"
        Me.RackNo.Width = 80
        '
        'RackName
        '
        Me.RackName.HeaderText = "Rack Name"
        Me.RackName.Name = "RackName"
        Me.RackName.Width = 195
        '
        'Rack_Enable_CheckBox
        '
        Me.Rack_Enable_CheckBox.AutoSize = True
        Me.Rack_Enable_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rack_Enable_CheckBox.Location = New System.Drawing.Point(28, 193)
        Me.Rack_Enable_CheckBox.Name = "Rack_Enable_CheckBox"
        Me.Rack_Enable_CheckBox.Size = New System.Drawing.Size(174, 19)
        Me.Rack_Enable_CheckBox.TabIndex = 429
        Me.Rack_Enable_CheckBox.TabStop = False
        Me.Rack_Enable_CheckBox.Text = "Enable Field 2 as Rack"
        Me.Rack_Enable_CheckBox.UseVisualStyleBackColor = True
        '
        'SearchProductNameAnyPart_CB
        '
        Me.SearchProductNameAnyPart_CB.AutoSize = True
        Me.SearchProductNameAnyPart_CB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchProductNameAnyPart_CB.Location = New System.Drawing.Point(7, 104)
        Me.SearchProductNameAnyPart_CB.Name = "SearchProductNameAnyPart_CB"
        Me.SearchProductNameAnyPart_CB.Size = New System.Drawing.Size(239, 20)
        Me.SearchProductNameAnyPart_CB.TabIndex = 428
        Me.SearchProductNameAnyPart_CB.Text = "Search Product Name Any Part"
        Me.SearchProductNameAnyPart_CB.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(7, 81)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(193, 15)
        Me.Label55.TabIndex = 427
        Me.Label55.Text = "Start Nos Auto Digit Barcode "
        '
        'TextBox_AutoDigitBarcode
        '
        Me.TextBox_AutoDigitBarcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_AutoDigitBarcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_AutoDigitBarcode.Location = New System.Drawing.Point(206, 78)
        Me.TextBox_AutoDigitBarcode.MaxLength = 9
        Me.TextBox_AutoDigitBarcode.Name = "TextBox_AutoDigitBarcode"
        Me.TextBox_AutoDigitBarcode.Size = New System.Drawing.Size(141, 21)
        Me.TextBox_AutoDigitBarcode.TabIndex = 426
        Me.TextBox_AutoDigitBarcode.Text = "10"
        '
        'CheckBox_AutoDigitBarcode
        '
        Me.CheckBox_AutoDigitBarcode.AutoSize = True
        Me.CheckBox_AutoDigitBarcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_AutoDigitBarcode.Location = New System.Drawing.Point(7, 59)
        Me.CheckBox_AutoDigitBarcode.Name = "CheckBox_AutoDigitBarcode"
        Me.CheckBox_AutoDigitBarcode.Size = New System.Drawing.Size(194, 19)
        Me.CheckBox_AutoDigitBarcode.TabIndex = 425
        Me.CheckBox_AutoDigitBarcode.TabStop = False
        Me.CheckBox_AutoDigitBarcode.Text = "Enable Auto Digit Barcode"
        Me.CheckBox_AutoDigitBarcode.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(3, 10)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(198, 15)
        Me.Label52.TabIndex = 423
        Me.Label52.Text = "Defaul Brand or Product Code"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(4, 38)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(166, 15)
        Me.Label53.TabIndex = 424
        Me.Label53.Text = "Default Product Category"
        '
        'Set_Category_Select_TB
        '
        Me.Set_Category_Select_TB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Set_Category_Select_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Set_Category_Select_TB.Location = New System.Drawing.Point(230, 37)
        Me.Set_Category_Select_TB.Name = "Set_Category_Select_TB"
        Me.Set_Category_Select_TB.Size = New System.Drawing.Size(35, 21)
        Me.Set_Category_Select_TB.TabIndex = 422
        Me.Set_Category_Select_TB.Text = "10"
        '
        'Set_Brand_Select_TB
        '
        Me.Set_Brand_Select_TB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Set_Brand_Select_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Set_Brand_Select_TB.Location = New System.Drawing.Point(231, 14)
        Me.Set_Brand_Select_TB.Name = "Set_Brand_Select_TB"
        Me.Set_Brand_Select_TB.Size = New System.Drawing.Size(29, 21)
        Me.Set_Brand_Select_TB.TabIndex = 421
        Me.Set_Brand_Select_TB.Text = "10"
        '
        'Login_CheckBox
        '
        Me.Login_CheckBox.AutoSize = True
        Me.Login_CheckBox.Checked = True
        Me.Login_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Login_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Login_CheckBox.Location = New System.Drawing.Point(52, 18)
        Me.Login_CheckBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Login_CheckBox.Name = "Login_CheckBox"
        Me.Login_CheckBox.Size = New System.Drawing.Size(82, 17)
        Me.Login_CheckBox.TabIndex = 420
        Me.Login_CheckBox.Text = "Show Login"
        Me.Login_CheckBox.UseVisualStyleBackColor = True
        '
        'CloseSettingButton
        '
        Me.CloseSettingButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseSettingButton.Location = New System.Drawing.Point(183, 18)
        Me.CloseSettingButton.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CloseSettingButton.Name = "CloseSettingButton"
        Me.CloseSettingButton.Size = New System.Drawing.Size(63, 23)
        Me.CloseSettingButton.TabIndex = 262
        Me.CloseSettingButton.Tag = "New"
        Me.CloseSettingButton.Text = "Close"
        Me.CloseSettingButton.UseVisualStyleBackColor = True
        '
        'SaveSettingButton
        '
        Me.SaveSettingButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveSettingButton.Location = New System.Drawing.Point(264, 18)
        Me.SaveSettingButton.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.SaveSettingButton.Name = "SaveSettingButton"
        Me.SaveSettingButton.Size = New System.Drawing.Size(63, 23)
        Me.SaveSettingButton.TabIndex = 261
        Me.SaveSettingButton.Tag = "New"
        Me.SaveSettingButton.Text = "Save"
        Me.SaveSettingButton.UseVisualStyleBackColor = True
        '
        'Set_Sub_LB
        '
        Me.Set_Sub_LB.AutoSize = True
        Me.Set_Sub_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Set_Sub_LB.ForeColor = System.Drawing.Color.Black
        Me.Set_Sub_LB.Location = New System.Drawing.Point(363, 22)
        Me.Set_Sub_LB.Name = "Set_Sub_LB"
        Me.Set_Sub_LB.Size = New System.Drawing.Size(91, 16)
        Me.Set_Sub_LB.TabIndex = 235
        Me.Set_Sub_LB.Text = "Set_Sub_LB"
        Me.Set_Sub_LB.Visible = False
        '
        'Set_Main_LB
        '
        Me.Set_Main_LB.AutoSize = True
        Me.Set_Main_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Set_Main_LB.ForeColor = System.Drawing.Color.Black
        Me.Set_Main_LB.Location = New System.Drawing.Point(489, 22)
        Me.Set_Main_LB.Name = "Set_Main_LB"
        Me.Set_Main_LB.Size = New System.Drawing.Size(97, 16)
        Me.Set_Main_LB.TabIndex = 234
        Me.Set_Main_LB.Text = "Set_Main_LB"
        Me.Set_Main_LB.Visible = False
        '
        'HelpListBox_01
        '
        Me.HelpListBox_01.BackColor = System.Drawing.Color.LightSeaGreen
        Me.HelpListBox_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpListBox_01.FormattingEnabled = True
        Me.HelpListBox_01.ItemHeight = 16
        Me.HelpListBox_01.Location = New System.Drawing.Point(213, 206)
        Me.HelpListBox_01.Name = "HelpListBox_01"
        Me.HelpListBox_01.Size = New System.Drawing.Size(139, 36)
        Me.HelpListBox_01.TabIndex = 256
        '
        'HelpDataGridView
        '
        Me.HelpDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HelpDataGridView.Location = New System.Drawing.Point(23, 206)
        Me.HelpDataGridView.Name = "HelpDataGridView"
        Me.HelpDataGridView.Size = New System.Drawing.Size(87, 66)
        Me.HelpDataGridView.TabIndex = 263
        '
        'PurGroupBox1
        '
        Me.PurGroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PurGroupBox1.Controls.Add(Me.Setting_Pur_Prod_TB)
        Me.PurGroupBox1.Controls.Add(Me.Setting_Pur_Prod_ListBox)
        Me.PurGroupBox1.Controls.Add(Me.Setting_Pur_Prod_DG)
        Me.PurGroupBox1.Controls.Add(Me.De_ControlButton)
        Me.PurGroupBox1.Controls.Add(Me.PrintButton)
        Me.PurGroupBox1.Controls.Add(Me.PrintPreviewButton)
        Me.PurGroupBox1.Controls.Add(Me.Tick_pur_Button)
        Me.PurGroupBox1.Controls.Add(Me.Close_Pur_Data_Btn)
        Me.PurGroupBox1.Controls.Add(Me.Label57)
        Me.PurGroupBox1.Controls.Add(Me.PurNo_TB)
        Me.PurGroupBox1.Controls.Add(Me.Pur_Main_DG)
        Me.PurGroupBox1.Controls.Add(Me.Pur_Manipulat_DG)
        Me.PurGroupBox1.Controls.Add(Me.Temp_DateTimePicker)
        Me.PurGroupBox1.Controls.Add(Me.QrCode_ListBox)
        Me.PurGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PurGroupBox1.Location = New System.Drawing.Point(590, 192)
        Me.PurGroupBox1.Name = "PurGroupBox1"
        Me.PurGroupBox1.Size = New System.Drawing.Size(363, 682)
        Me.PurGroupBox1.TabIndex = 324
        Me.PurGroupBox1.TabStop = False
        Me.PurGroupBox1.Text = "PURCHASE PRODUCT"
        Me.PurGroupBox1.Visible = False
        '
        'Setting_Pur_Prod_TB
        '
        Me.Setting_Pur_Prod_TB.Location = New System.Drawing.Point(476, 162)
        Me.Setting_Pur_Prod_TB.Multiline = True
        Me.Setting_Pur_Prod_TB.Name = "Setting_Pur_Prod_TB"
        Me.Setting_Pur_Prod_TB.Size = New System.Drawing.Size(261, 98)
        Me.Setting_Pur_Prod_TB.TabIndex = 314
        Me.Setting_Pur_Prod_TB.Visible = False
        '
        'Setting_Pur_Prod_ListBox
        '
        Me.Setting_Pur_Prod_ListBox.FormattingEnabled = True
        Me.Setting_Pur_Prod_ListBox.ItemHeight = 16
        Me.Setting_Pur_Prod_ListBox.Location = New System.Drawing.Point(476, 269)
        Me.Setting_Pur_Prod_ListBox.Name = "Setting_Pur_Prod_ListBox"
        Me.Setting_Pur_Prod_ListBox.Size = New System.Drawing.Size(120, 84)
        Me.Setting_Pur_Prod_ListBox.TabIndex = 315
        Me.Setting_Pur_Prod_ListBox.Visible = False
        '
        'Setting_Pur_Prod_DG
        '
        Me.Setting_Pur_Prod_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Setting_Pur_Prod_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BPP_ColName, Me.BPP_DiplayName, Me.BPP_Hide, Me.BPP_Width})
        Me.Setting_Pur_Prod_DG.Location = New System.Drawing.Point(395, 56)
        Me.Setting_Pur_Prod_DG.Name = "Setting_Pur_Prod_DG"
        Me.Setting_Pur_Prod_DG.Size = New System.Drawing.Size(371, 175)
        Me.Setting_Pur_Prod_DG.TabIndex = 313
        Me.Setting_Pur_Prod_DG.Visible = False
        '
        'BPP_ColName
        '
        Me.BPP_ColName.HeaderText = "Col Name"
        Me.BPP_ColName.Name = "BPP_ColName"
        Me.BPP_ColName.ReadOnly = True
        '
        'BPP_DiplayName
        '
        Me.BPP_DiplayName.HeaderText = "Display Name"
        Me.BPP_DiplayName.Name = "BPP_DiplayName"
        '
        'BPP_Hide
        '
        Me.BPP_Hide.HeaderText = "Hide = 2"
        Me.BPP_Hide.Name = "BPP_Hide"
        Me.BPP_Hide.Width = 50
        '
        'BPP_Width
        '
        Me.BPP_Width.HeaderText = "Width"
        Me.BPP_Width.Name = "BPP_Width"
        Me.BPP_Width.ReadOnly = True
        Me.BPP_Width.Width = 50
        '
        'De_ControlButton
        '
        Me.De_ControlButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_ControlButton.Location = New System.Drawing.Point(526, 9)
        Me.De_ControlButton.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.De_ControlButton.Name = "De_ControlButton"
        Me.De_ControlButton.Size = New System.Drawing.Size(35, 35)
        Me.De_ControlButton.TabIndex = 312
        Me.De_ControlButton.Tag = "New"
        Me.De_ControlButton.Text = "Control"
        Me.De_ControlButton.UseVisualStyleBackColor = True
        '
        'PrintButton
        '
        Me.PrintButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Location = New System.Drawing.Point(476, 10)
        Me.PrintButton.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(35, 35)
        Me.PrintButton.TabIndex = 311
        Me.PrintButton.Text = "Print"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PrintButton.UseVisualStyleBackColor = True
        '
        'PrintPreviewButton
        '
        Me.PrintPreviewButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintPreviewButton.Location = New System.Drawing.Point(427, 9)
        Me.PrintPreviewButton.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PrintPreviewButton.Name = "PrintPreviewButton"
        Me.PrintPreviewButton.Size = New System.Drawing.Size(35, 35)
        Me.PrintPreviewButton.TabIndex = 310
        Me.PrintPreviewButton.Text = "Preview"
        Me.PrintPreviewButton.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PrintPreviewButton.UseVisualStyleBackColor = True
        '
        'Tick_pur_Button
        '
        Me.Tick_pur_Button.Location = New System.Drawing.Point(258, 14)
        Me.Tick_pur_Button.Name = "Tick_pur_Button"
        Me.Tick_pur_Button.Size = New System.Drawing.Size(83, 27)
        Me.Tick_pur_Button.TabIndex = 307
        Me.Tick_pur_Button.Text = "Tick ALL"
        Me.Tick_pur_Button.UseVisualStyleBackColor = True
        '
        'Close_Pur_Data_Btn
        '
        Me.Close_Pur_Data_Btn.BackColor = System.Drawing.Color.Red
        Me.Close_Pur_Data_Btn.Location = New System.Drawing.Point(6, 15)
        Me.Close_Pur_Data_Btn.Name = "Close_Pur_Data_Btn"
        Me.Close_Pur_Data_Btn.Size = New System.Drawing.Size(30, 30)
        Me.Close_Pur_Data_Btn.TabIndex = 306
        Me.Close_Pur_Data_Btn.Text = "X"
        Me.Close_Pur_Data_Btn.UseVisualStyleBackColor = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label57.Location = New System.Drawing.Point(114, 19)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(27, 16)
        Me.Label57.TabIndex = 293
        Me.Label57.Text = "NO"
        '
        'PurNo_TB
        '
        Me.PurNo_TB.Location = New System.Drawing.Point(146, 17)
        Me.PurNo_TB.Name = "PurNo_TB"
        Me.PurNo_TB.Size = New System.Drawing.Size(84, 22)
        Me.PurNo_TB.TabIndex = 292
        '
        'Pur_Main_DG
        '
        Me.Pur_Main_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Pur_Main_DG.Location = New System.Drawing.Point(212, 240)
        Me.Pur_Main_DG.Name = "Pur_Main_DG"
        Me.Pur_Main_DG.Size = New System.Drawing.Size(240, 150)
        Me.Pur_Main_DG.TabIndex = 1
        Me.Pur_Main_DG.Visible = False
        '
        'Pur_Manipulat_DG
        '
        Me.Pur_Manipulat_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Pur_Manipulat_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Purd_Copy, Me.Purd_Chcek, Me.Purd_internal, Me.Purd_Product, Me.Purd_Code, Me.Purd_Barcode, Me.Purd_Qty, Me.Purd_MSP, Me.Purd_MRP, Me.Purd_SPrice01, Me.Purd_SPrice02, Me.Purd_SPrice03, Me.Purd_Exp_Date, Me.Purd_Date_Extra_1, Me.Purd_Date_Extra_2, Me.Purd_Field1, Me.Purd_Field2, Me.Purd_Field3, Me.Purd_ItemNameLocalLangEng, Me.Purd_SerialNo, Me.Purd_Warranty, Me.Purd_Other1, Me.Purd_Other2, Me.Purd_Other3})
        Me.Pur_Manipulat_DG.Location = New System.Drawing.Point(6, 45)
        Me.Pur_Manipulat_DG.Name = "Pur_Manipulat_DG"
        Me.Pur_Manipulat_DG.Size = New System.Drawing.Size(376, 232)
        Me.Pur_Manipulat_DG.TabIndex = 0
        '
        'Purd_Copy
        '
        Me.Purd_Copy.HeaderText = "Copy"
        Me.Purd_Copy.Name = "Purd_Copy"
        Me.Purd_Copy.Width = 60
        '
        'Purd_Chcek
        '
        Me.Purd_Chcek.HeaderText = "Check"
        Me.Purd_Chcek.Name = "Purd_Chcek"
        Me.Purd_Chcek.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Purd_Chcek.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Purd_Chcek.Width = 50
        '
        'Purd_internal
        '
        Me.Purd_internal.HeaderText = "Internal"
        Me.Purd_internal.Name = "Purd_internal"
        Me.Purd_internal.ReadOnly = True
        Me.Purd_internal.Visible = False
        '
        'Purd_Product
        '
        Me.Purd_Product.HeaderText = "Product Name"
        Me.Purd_Product.Name = "Purd_Product"
        Me.Purd_Product.ReadOnly = True
        Me.Purd_Product.Width = 250
        '
        'Purd_Code
        '
        Me.Purd_Code.HeaderText = "Code "
        Me.Purd_Code.Name = "Purd_Code"
        Me.Purd_Code.ReadOnly = True
        '
        'Purd_Barcode
        '
        Me.Purd_Barcode.HeaderText = "Barcode"
        Me.Purd_Barcode.Name = "Purd_Barcode"
        Me.Purd_Barcode.ReadOnly = True
        '
        'Purd_Qty
        '
        Me.Purd_Qty.HeaderText = "Qty"
        Me.Purd_Qty.Name = "Purd_Qty"
        Me.Purd_Qty.ReadOnly = True

    End Sub


End Class
