Partial Class Job_First_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.De_Pr_VC_BackColor.Items.AddRange(New Object() {"#000000", "#FFFFFF", "#00FFFFFF", "#B0171F", "#DC143C", "#FFB6C1", "#FFAEB9", "#EEA2AD", "#CD8C95", "#8B5F65", "#FFC0CB", "#FFB5C5", "#EEA9B8", "#CD919E", "#8B636C", "#DB7093", "#FF82AB", "#EE799F", "#CD6889", "#8B475D", "#FFF0F5", "#EEE0E5", "#CDC1C5", "#8B8386", "#FF3E96", "#EE3A8C", "#CD3278", "#8B2252", "#FF69B4", "#FF6EB4", "#EE6AA7", "#CD6090", "#8B3A62", "#872657", "#FF1493", "#EE1289", "#CD1076", "#8B0A50", "#FF34B3", "#EE30A7", "#CD2990", "#8B1C62", "#C71585", "#D02090", "#DA70D6", "#FF83FA", "#EE7AE9", "#CD69C9", "#8B4789", "#D8BFD8", "#FFE1FF", "#EED2EE", "#CDB5CD", "#8B7B8B", "#FFBBFF", "#EEAEEE", "#CD96CD", "#8B668B", "#DDA0DD", "#EE82EE", "#FF00FF", "#EE00EE", "#CD00CD", "#8B008B", "#800080", "#BA55D3", "#E066FF", "#D15FEE", "#B452CD", "#7A378B", "#9400D3", "#9932CC", "#BF3EFF", "#B23AEE", "#9A32CD", "#68228B", "#4B0082", "#8A2BE2", "#9B30FF", "#912CEE", "#7D26CD", "#551A8B", "#9370DB", "#AB82FF", "#9F79EE", "#8968CD", "#5D478B", "#483D8B", "#8470FF", "#7B68EE", "#6A5ACD", "#836FFF", "#7A67EE", "#6959CD", "#473C8B", "#F8F8FF", "#E6E6FA", "#0000FF", "#0000EE", "#0000CD", "#00008B", "#000080", "#191970", "#3D59AB", "#4169E1", "#4876FF", "#436EEE", "#3A5FCD", "#27408B", "#6495ED", "#B0C4DE", "#CAE1FF", "#BCD2EE", "#A2B5CD", "#6E7B8B", "#778899", "#708090", "#C6E2FF", "#B9D3EE", "#9FB6CD", "#6C7B8B", "#1E90FF", "#1C86EE", "#1874CD", "#104E8B", "#F0F8FF", "#4682B4", "#63B8FF", "#5CACEE", "#4F94CD", "#36648B", "#87CEFA", "#B0E2FF", "#A4D3EE", "#8DB6CD", "#607B8B", "#87CEFF", "#7EC0EE", "#6CA6CD", "#4A708B", "#87CEEB", "#00BFFF", "#00B2EE", "#009ACD", "#00688B", "#33A1C9", "#ADD8E6", "#BFEFFF", "#B2DFEE", "#9AC0CD", "#68838B", "#B0E0E6", "#98F5FF", "#8EE5EE", "#7AC5CD", "#53868B", "#00F5FF", "#00E5EE", "#00C5CD", "#00868B", "#5F9EA0", "#00CED1", "#F0FFFF", "#E0EEEE", "#C1CDCD", "#838B8B", "#E0FFFF", "#D1EEEE", "#B4CDCD", "#7A8B8B", "#BBFFFF", "#AEEEEE", "#96CDCD", "#668B8B", "#2F4F4F", "#97FFFF", "#8DEEEE", "#79CDCD", "#528B8B", "#00FFFF", "#00EEEE", "#00CDCD", "#008B8B", "#008080", "#48D1CC", "#20B2AA", "#03A89E", "#40E0D0", "#808A87", "#00C78C", "#7FFFD4", "#76EEC6", "#66CDAA", "#458B74", "#00FA9A", "#F5FFFA", "#00FF7F", "#00EE76", "#00CD66", "#008B45", "#3CB371", "#54FF9F", "#4EEE94", "#43CD80", "#2E8B57", "#00C957", "#BDFCC9", "#3D9140", "#F0FFF0", "#E0EEE0", "#C1CDC1", "#838B83", "#8FBC8F", "#C1FFC1", "#B4EEB4", "#9BCD9B", "#698B69", "#98FB98", "#9AFF9A", "#90EE90", "#7CCD7C", "#548B54", "#32CD32", "#228B22", "#00FF00", "#00EE00", "#00CD00", "#008B00", "#008000", "#006400", "#308014", "#7CFC00", "#7FFF00", "#76EE00", "#66CD00", "#458B00", "#ADFF2F", "#CAFF70", "#BCEE68", "#A2CD5A", "#6E8B3D", "#556B2F", "#6B8E23", "#C0FF3E", "#B3EE3A", "#9ACD32", "#698B22", "#FFFFF0", "#EEEEE0", "#CDCDC1", "#8B8B83", "#F5F5DC", "#FFFFE0", "#EEEED1", "#CDCDB4", "#8B8B7A", "#FAFAD2", "#FFFF00", "#EEEE00", "#CDCD00", "#8B8B00", "#808069", "#808000", "#BDB76B", "#FFF68F", "#EEE685", "#CDC673", "#8B864E", "#F0E68C", "#EEE8AA", "#FFFACD", "#EEE9BF", "#CDC9A5", "#8B8970", "#FFEC8B", "#EEDC82", "#CDBE70", "#8B814C", "#E3CF57", "#FFD700", "#EEC900", "#CDAD00", "#8B7500", "#FFF8DC", "#EEE8CD", "#CDC8B1", "#8B8878", "#DAA520", "#FFC125", "#EEB422", "#CD9B1D", "#8B6914", "#B8860B", "#FFB90F", "#EEAD0E", "#CD950C", "#8B6508", "#FFA500", "#EE9A00", "#CD8500", "#8B5A00", "#FFFAF0", "#FDF5E6", "#F5DEB3", "#FFE7BA", "#EED8AE", "#CDBA96", "#8B7E66", "#FFE4B5", "#FFEFD5", "#FFEBCD", "#FFDEAD", "#EECFA1", "#CDB38B", "#8B795E", "#FCE6C9", "#D2B48C", "#9C661F", "#FF9912", "#FAEBD7", "#FFEFDB", "#EEDFCC", "#CDC0B0", "#8B8378", "#DEB887", "#FFD39B", "#EEC591", "#CDAA7D", "#8B7355", "#FFE4C4", "#EED5B7", "#CDB79E", "#8B7D6B", "#E3A869", "#ED9121", "#FF8C00", "#FF7F00", "#EE7600", "#CD6600", "#8B4500", "#FF8000", "#FFA54F", "#EE9A49", "#CD853F", "#8B5A2B", "#FAF0E6", "#FFDAB9", "#EECBAD", "#CDAF95", "#8B7765", "#FFF5EE", "#EEE5DE", "#CDC5BF", "#8B8682", "#F4A460", "#C76114", "#D2691E", "#FF7F24", "#EE7621", "#CD661D", "#8B4513", "#292421", "#FF7D40", "#FF6103", "#8A360F", "#A0522D", "#FF8247", "#EE7942", "#CD6839", "#8B4726", "#FFA07A", "#EE9572", "#CD8162", "#8B5742", "#FF7F50", "#FF4500", "#EE4000", "#CD3700", "#8B2500", "#5E2612", "#E9967A", "#FF8C69", "#EE8262", "#CD7054", "#8B4C39", "#FF7256", "#EE6A50", "#CD5B45", "#8B3E2F", "#8A3324", "#FF6347", "#EE5C42", "#CD4F39", "#8B3626", "#FA8072", "#FFE4E1", "#EED5D2", "#CDB7B5", "#8B7D7B", "#FFFAFA", "#EEE9E9", "#CDC9C9", "#8B8989", "#BC8F8F", "#FFC1C1", "#EEB4B4", "#CD9B9B", "#8B6969", "#F08080", "#CD5C5C", "#FF6A6A", "#EE6363", "#8B3A3A", "#CD5555", "#A52A2A", "#FF4040", "#EE3B3B", "#CD3333", "#8B2323", "#B22222", "#FF3030", "#EE2C2C", "#CD2626", "#8B1A1A", "#FF0000", "#EE0000", "#CD0000", "#8B0000", "#800000", "#8E388E", "#7171C6", "#7D9EC0", "#388E8E", "#71C671", "#8E8E38", "#C5C1AA", "#C67171", "#555555", "#1E1E1E", "#282828", "#515151", "#5B5B5B", "#848484", "#8E8E8E", "#AAAAAA", "#B7B7B7", "#C1C1C1", "#EAEAEA", "#F4F4F4", "#FFFFFF", "#F5F5F5", "#DCDCDC", "#D3D3D3", "#C0C0C0", "#A9A9A9", "#808080", "#696969", "#000000", "#FCFCFC", "#FAFAFA", "#F7F7F7", "#F5F5F5", "#F2F2F2", "#F0F0F0", "#EDEDED", "#EBEBEB", "#E8E8E8", "#E5E5E5", "#E3E3E3", "#E0E0E0", "#DEDEDE", "#DBDBDB", "#D9D9D9", "#D6D6D6", "#D4D4D4", "#D1D1D1", "#CFCFCF", "#CCCCCC", "#C9C9C9", "#C7C7C7", "#C4C4C4", "#C2C2C2", "#BFBFBF", "#BDBDBD", "#BABABA", "#B8B8B8", "#B5B5B5", "#B3B3B3", "#B0B0B0", "#ADADAD", "#ABABAB", "#A8A8A8", "#A6A6A6", "#A3A3A3", "#A1A1A1", "#9E9E9E", "#9C9C9C", "#999999", "#969696", "#949494", "#919191", "#8F8F8F", "#8C8C8C", "#8A8A8A", "#878787", "#858585", "#828282", "#7F7F7F", "#7D7D7D", "#7A7A7A", "#787878", "#757575", "#737373", "#707070", "#6E6E6E", "#6B6B6B", "#696969", "#666666", "#636363", "#616161", "#5E5E5E", "#5C5C5C", "#595959", "#575757", "#545454", "#525252", "#4F4F4F", "#4D4D4D", "#4A4A4A", "#474747", "#454545", "#424242", "#404040", "#3D3D3D", "#3B3B3B", "#383838", "#363636", "#333333", "#303030", "#2E2E2E", "#2B2B2B", "#292929", "#262626", "#242424", "#212121", "#1F1F1F", "#1C1C1C", "#1A1A1A", "#171717", "#141414", "#121212", "#0F0F0F", "#0D0D0D", "#0A0A0A", "#080808", "#050505", "#030303"})
        Me.De_Pr_VC_BackColor.Name = "De_Pr_VC_BackColor"
        Me.De_Pr_VC_BackColor.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Pr_VC_BackColor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Pr_VC_Alignment.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.De_Pr_VC_Alignment.HeaderText = "Alignment"
        Me.De_Pr_VC_Alignment.Items.AddRange(New Object() {"Center", "Far", "Near"})
        Me.De_Pr_VC_Alignment.Name = "De_Pr_VC_Alignment"
        Me.De_Pr_VC_Alignment.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Pr_VC_Alignment.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Pr_VC_Area.HeaderText = "Area"
        Me.De_Pr_VC_Area.Items.AddRange(New Object() {"", "Header_1", "Header_2", "Middle_1", "Middle_2", "Footer_1", "Footer_2"})
        Me.De_Pr_VC_Area.Name = "De_Pr_VC_Area"
        Me.De_Pr_VC_Area.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Pr_VC_Area.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Pr_VC_PrintorNo.HeaderText = "Print"
        Me.De_Pr_VC_PrintorNo.Name = "De_Pr_VC_PrintorNo"
        Me.De_Pr_VC_PrintorNo.ReadOnly = True
        Me.De_Pr_VC_PrintorNo.Width = 60
        '
        'Prn_Footer2_TB
        '
        Me.Prn_Footer2_TB.Location = New System.Drawing.Point(507, 100)
        Me.Prn_Footer2_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.Prn_Footer2_TB.Name = "Prn_Footer2_TB"
        Me.Prn_Footer2_TB.Size = New System.Drawing.Size(39, 22)
        Me.Prn_Footer2_TB.TabIndex = 365
        Me.Prn_Footer2_TB.Text = "0"
        Me.Prn_Footer2_TB.UseWaitCursor = True
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(428, 103)
        Me.Label218.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(60, 16)
        Me.Label218.TabIndex = 364
        Me.Label218.Text = "Footer_2"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.Black
        Me.Label175.Location = New System.Drawing.Point(747, 20)
        Me.Label175.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(42, 15)
        Me.Label175.TabIndex = 361
        Me.Label175.Text = "Footer"
        '
        'De_Footer_Start_TB
        '
        Me.De_Footer_Start_TB.Location = New System.Drawing.Point(804, 15)
        Me.De_Footer_Start_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Footer_Start_TB.Name = "De_Footer_Start_TB"
        Me.De_Footer_Start_TB.Size = New System.Drawing.Size(39, 22)
        Me.De_Footer_Start_TB.TabIndex = 360
        Me.De_Footer_Start_TB.Text = "800"
        '
        'Show_Print_Format_Button
        '
        Me.Show_Print_Format_Button.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Show_Print_Format_Button.Location = New System.Drawing.Point(1233, 47)
        Me.Show_Print_Format_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Show_Print_Format_Button.Name = "Show_Print_Format_Button"
        Me.Show_Print_Format_Button.Size = New System.Drawing.Size(81, 28)
        Me.Show_Print_Format_Button.TabIndex = 357
        Me.Show_Print_Format_Button.Tag = "New"
        Me.Show_Print_Format_Button.Text = "Show Format"
        Me.Show_Print_Format_Button.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(644, 100)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(28, 15)
        Me.Label64.TabIndex = 355
        Me.Label64.Text = "Top"
        '
        'De_PrintSetup_Top
        '
        Me.De_PrintSetup_Top.Location = New System.Drawing.Point(683, 96)
        Me.De_PrintSetup_Top.Margin = New System.Windows.Forms.Padding(4)
        Me.De_PrintSetup_Top.Name = "De_PrintSetup_Top"
        Me.De_PrintSetup_Top.Size = New System.Drawing.Size(39, 22)
        Me.De_PrintSetup_Top.TabIndex = 354
        Me.De_PrintSetup_Top.Text = "0"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(557, 98)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(27, 15)
        Me.Label63.TabIndex = 353
        Me.Label63.Text = "Left"
        '
        'De_PrintSetup_Left
        '
        Me.De_PrintSetup_Left.Location = New System.Drawing.Point(600, 94)
        Me.De_PrintSetup_Left.Margin = New System.Windows.Forms.Padding(4)
        Me.De_PrintSetup_Left.Name = "De_PrintSetup_Left"
        Me.De_PrintSetup_Left.Size = New System.Drawing.Size(39, 22)
        Me.De_PrintSetup_Left.TabIndex = 352
        Me.De_PrintSetup_Left.Text = "0"
        '
        'Help_Print_Button5
        '
        Me.Help_Print_Button5.Location = New System.Drawing.Point(5, 33)
        Me.Help_Print_Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Help_Print_Button5.Name = "Help_Print_Button5"
        Me.Help_Print_Button5.Size = New System.Drawing.Size(28, 38)
        Me.Help_Print_Button5.TabIndex = 351
        Me.Help_Print_Button5.Text = "H"
        Me.Help_Print_Button5.UseVisualStyleBackColor = True
        '
        'Insert_Button5
        '
        Me.Insert_Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Insert_Button5.Location = New System.Drawing.Point(295, 12)
        Me.Insert_Button5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Insert_Button5.Name = "Insert_Button5"
        Me.Insert_Button5.Size = New System.Drawing.Size(57, 28)
        Me.Insert_Button5.TabIndex = 350
        Me.Insert_Button5.Tag = "New"
        Me.Insert_Button5.Text = "Insert"
        Me.Insert_Button5.UseVisualStyleBackColor = True
        Me.Insert_Button5.Visible = False
        '
        'Refresh_Button
        '
        Me.Refresh_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Refresh_Button.Location = New System.Drawing.Point(224, 12)
        Me.Refresh_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Refresh_Button.Name = "Refresh_Button"
        Me.Refresh_Button.Size = New System.Drawing.Size(69, 28)
        Me.Refresh_Button.TabIndex = 349
        Me.Refresh_Button.Tag = "New"
        Me.Refresh_Button.Text = "Refresh"
        Me.Refresh_Button.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(397, 48)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(74, 15)
        Me.Label46.TabIndex = 348
        Me.Label46.Text = "Format Print"
        '
        'De_PrintFormat
        '
        Me.De_PrintFormat.FormattingEnabled = True
        Me.De_PrintFormat.Items.AddRange(New Object() {"Invoice"})
        Me.De_PrintFormat.Location = New System.Drawing.Point(505, 46)
        Me.De_PrintFormat.Margin = New System.Windows.Forms.Padding(4)
        Me.De_PrintFormat.Name = "De_PrintFormat"
        Me.De_PrintFormat.Size = New System.Drawing.Size(260, 24)
        Me.De_PrintFormat.TabIndex = 347
        '
        'PrintSetup_SaveStart
        '
        Me.PrintSetup_SaveStart.AutoSize = True
        Me.PrintSetup_SaveStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintSetup_SaveStart.ForeColor = System.Drawing.Color.Black
        Me.PrintSetup_SaveStart.Location = New System.Drawing.Point(53, 47)
        Me.PrintSetup_SaveStart.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PrintSetup_SaveStart.Name = "PrintSetup_SaveStart"
        Me.PrintSetup_SaveStart.Size = New System.Drawing.Size(19, 15)
        Me.PrintSetup_SaveStart.TabIndex = 344
        Me.PrintSetup_SaveStart.Text = "ID"
        '
        'Copy_PrintFormatLocal_Button
        '
        Me.Copy_PrintFormatLocal_Button.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Copy_PrintFormatLocal_Button.Location = New System.Drawing.Point(1036, 46)
        Me.Copy_PrintFormatLocal_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Copy_PrintFormatLocal_Button.Name = "Copy_PrintFormatLocal_Button"
        Me.Copy_PrintFormatLocal_Button.Size = New System.Drawing.Size(89, 28)
        Me.Copy_PrintFormatLocal_Button.TabIndex = 343
        Me.Copy_PrintFormatLocal_Button.Tag = "New"
        Me.Copy_PrintFormatLocal_Button.Text = "Copy Format"
        Me.Copy_PrintFormatLocal_Button.UseVisualStyleBackColor = True
        Me.Copy_PrintFormatLocal_Button.Visible = False
        '
        'De_OnlineSetup_ComboBox1
        '
        Me.De_OnlineSetup_ComboBox1.FormattingEnabled = True
        Me.De_OnlineSetup_ComboBox1.Items.AddRange(New Object() {"Invoice"})
        Me.De_OnlineSetup_ComboBox1.Location = New System.Drawing.Point(785, 47)
        Me.De_OnlineSetup_ComboBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.De_OnlineSetup_ComboBox1.Name = "De_OnlineSetup_ComboBox1"
        Me.De_OnlineSetup_ComboBox1.Size = New System.Drawing.Size(241, 24)
        Me.De_OnlineSetup_ComboBox1.TabIndex = 342
        '
        'DownloadButton5
        '
        Me.DownloadButton5.Font = New System.Drawing.Font("Arial Narrow", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownloadButton5.Location = New System.Drawing.Point(1131, 46)
        Me.DownloadButton5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DownloadButton5.Name = "DownloadButton5"
        Me.DownloadButton5.Size = New System.Drawing.Size(99, 28)
        Me.DownloadButton5.TabIndex = 341
        Me.DownloadButton5.Tag = "New"
        Me.DownloadButton5.Text = "DownLoad Format"
        Me.DownloadButton5.UseVisualStyleBackColor = True
        Me.DownloadButton5.Visible = False
        '
        'SaveOnlineButton5
        '
        Me.SaveOnlineButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveOnlineButton5.Location = New System.Drawing.Point(1696, 60)
        Me.SaveOnlineButton5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SaveOnlineButton5.Name = "SaveOnlineButton5"
        Me.SaveOnlineButton5.Size = New System.Drawing.Size(84, 28)
        Me.SaveOnlineButton5.TabIndex = 340
        Me.SaveOnlineButton5.Tag = "New"
        Me.SaveOnlineButton5.Text = "Save"
        Me.SaveOnlineButton5.UseVisualStyleBackColor = True
        Me.SaveOnlineButton5.Visible = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(233, 48)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(68, 15)
        Me.Label45.TabIndex = 339
        Me.Label45.Text = "To Address"
        '
        'De_Pr_StartRow
        '
        Me.De_Pr_StartRow.Location = New System.Drawing.Point(327, 47)
        Me.De_Pr_StartRow.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Pr_StartRow.Name = "De_Pr_StartRow"
        Me.De_Pr_StartRow.Size = New System.Drawing.Size(61, 22)
        Me.De_Pr_StartRow.TabIndex = 338
        Me.De_Pr_StartRow.Text = "15"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(933, 16)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(36, 15)
        Me.Label29.TabIndex = 337
        Me.Label29.Text = "I.Gap"
        '
        'De_ItemPrint_IGap
        '
        Me.De_ItemPrint_IGap.Location = New System.Drawing.Point(985, 16)
        Me.De_ItemPrint_IGap.Margin = New System.Windows.Forms.Padding(4)
        Me.De_ItemPrint_IGap.Name = "De_ItemPrint_IGap"
        Me.De_ItemPrint_IGap.Size = New System.Drawing.Size(39, 22)
        Me.De_ItemPrint_IGap.TabIndex = 336
        Me.De_ItemPrint_IGap.Text = "15"
        '
        'ColorListView_CheckBox
        '
        Me.ColorListView_CheckBox.AutoSize = True
        Me.ColorListView_CheckBox.Location = New System.Drawing.Point(7, 73)
        Me.ColorListView_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ColorListView_CheckBox.Name = "ColorListView_CheckBox"
        Me.ColorListView_CheckBox.Size = New System.Drawing.Size(113, 20)
        Me.ColorListView_CheckBox.TabIndex = 335
        Me.ColorListView_CheckBox.Text = "Color List View"
        Me.ColorListView_CheckBox.UseVisualStyleBackColor = True
        '
        'ListVisible_LB
        '
        Me.ListVisible_LB.AutoSize = True
        Me.ListVisible_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListVisible_LB.ForeColor = System.Drawing.Color.Black
        Me.ListVisible_LB.Location = New System.Drawing.Point(1597, 235)
        Me.ListVisible_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ListVisible_LB.Name = "ListVisible_LB"
        Me.ListVisible_LB.Size = New System.Drawing.Size(84, 15)
        Me.ListVisible_LB.TabIndex = 334
        Me.ListVisible_LB.Text = "ListVisible_LB"
        '
        'Color_ListBox1
        '
        Me.Color_ListBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.Color_ListBox1.FormattingEnabled = True
        Me.Color_ListBox1.ItemHeight = 15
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
        Me.De_PrintSetup_RetailCheckBox.Size = New System.Drawing.Size(68, 20)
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
        Me.De_PrintSetup_Total_Row_TB.Size = New System.Drawing.Size(56, 22)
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
        Me.De_Corp_PageCutoffRow.Size = New System.Drawing.Size(39, 22)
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
        Me.De_ItemPrint_Gap.Size = New System.Drawing.Size(39, 22)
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
        Me.De_ItemPrintStart_TB.Size = New System.Drawing.Size(39, 22)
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
        Me.De_Pr_Space01.Size = New System.Drawing.Size(43, 22)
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
        Me.De_AdjBG_CheckBox.Size = New System.Drawing.Size(125, 20)
        Me.De_AdjBG_CheckBox.TabIndex = 356
        Me.De_AdjBG_CheckBox.Text = "Adj with  BG_Img"
        Me.De_AdjBG_CheckBox.UseVisualStyleBackColor = True
        '
        'PrintSetupFormat_DataGridView_Show
        '
        Me.PrintSetupFormat_DataGridView_Show.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PrintSetupFormat_DataGridView_Show.DefaultCellStyle = DataGridViewCellStyle29
        Me.PrintSetupFormat_DataGridView_Show.Location = New System.Drawing.Point(1147, 134)
        Me.PrintSetupFormat_DataGridView_Show.Margin = New System.Windows.Forms.Padding(4)
        Me.PrintSetupFormat_DataGridView_Show.Name = "PrintSetupFormat_DataGridView_Show"
        Me.PrintSetupFormat_DataGridView_Show.Size = New System.Drawing.Size(315, 281)
        Me.PrintSetupFormat_DataGridView_Show.TabIndex = 359
        '
        'Stock_ViewGroupBox1
        '
        Me.Stock_ViewGroupBox1.Controls.Add(Me.SVC_ItemStk_LB)
        Me.Stock_ViewGroupBox1.Controls.Add(Me.SVC_Stk_LB)
        Me.Stock_ViewGroupBox1.Controls.Add(Me.SVC_Select_Qty_LB)
        Me.Stock_ViewGroupBox1.Controls.Add(Me.De_Stock_DataGridView)
        Me.Stock_ViewGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stock_ViewGroupBox1.Location = New System.Drawing.Point(720, 476)
        Me.Stock_ViewGroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.Stock_ViewGroupBox1.Name = "Stock_ViewGroupBox1"
        Me.Stock_ViewGroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.Stock_ViewGroupBox1.Size = New System.Drawing.Size(563, 71)
        Me.Stock_ViewGroupBox1.TabIndex = 505
        Me.Stock_ViewGroupBox1.TabStop = False
        Me.Stock_ViewGroupBox1.Text = "Stock"
        Me.Stock_ViewGroupBox1.Visible = False
        '
        'SVC_ItemStk_LB
        '
        Me.SVC_ItemStk_LB.BackColor = System.Drawing.Color.White
        Me.SVC_ItemStk_LB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SVC_ItemStk_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SVC_ItemStk_LB.Location = New System.Drawing.Point(405, 0)
        Me.SVC_ItemStk_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SVC_ItemStk_LB.Name = "SVC_ItemStk_LB"
        Me.SVC_ItemStk_LB.Size = New System.Drawing.Size(73, 19)
        Me.SVC_ItemStk_LB.TabIndex = 123
        Me.SVC_ItemStk_LB.Text = "ItemStk"
        Me.SVC_ItemStk_LB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SVC_Stk_LB
        '
        Me.SVC_Stk_LB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SVC_Stk_LB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SVC_Stk_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SVC_Stk_LB.Location = New System.Drawing.Point(324, 0)
        Me.SVC_Stk_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SVC_Stk_LB.Name = "SVC_Stk_LB"
        Me.SVC_Stk_LB.Size = New System.Drawing.Size(73, 19)
        Me.SVC_Stk_LB.TabIndex = 122
        Me.SVC_Stk_LB.Text = "StkLB"
        Me.SVC_Stk_LB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SVC_Select_Qty_LB
        '
        Me.SVC_Select_Qty_LB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SVC_Select_Qty_LB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SVC_Select_Qty_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SVC_Select_Qty_LB.Location = New System.Drawing.Point(243, 0)
        Me.SVC_Select_Qty_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SVC_Select_Qty_LB.Name = "SVC_Select_Qty_LB"
        Me.SVC_Select_Qty_LB.Size = New System.Drawing.Size(73, 19)
        Me.SVC_Select_Qty_LB.TabIndex = 121
        Me.SVC_Select_Qty_LB.Text = "Select_Qty_LB"
        Me.SVC_Select_Qty_LB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'De_Stock_DataGridView
        '
        Me.De_Stock_DataGridView.BackgroundColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.Aqua
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Stock_DataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle30
        Me.De_Stock_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_Stock_DataGridView.EnableHeadersVisualStyles = False
        Me.De_Stock_DataGridView.Location = New System.Drawing.Point(5, 21)
        Me.De_Stock_DataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Stock_DataGridView.Name = "De_Stock_DataGridView"
        Me.De_Stock_DataGridView.ReadOnly = True
    End Sub

End Class
