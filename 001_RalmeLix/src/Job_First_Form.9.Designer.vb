Partial Class Job_First_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim De_Print_M_DG_TextName_DefaultCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim De_Print_M_DG_RsW_Data_DefaultCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LastPageSeperate_CheckBox.Location = New System.Drawing.Point(1345, 94)
        Me.LastPageSeperate_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LastPageSeperate_CheckBox.Name = "LastPageSeperate_CheckBox"
        Me.LastPageSeperate_CheckBox.Size = New System.Drawing.Size(149, 20)
        Me.LastPageSeperate_CheckBox.TabIndex = 382
        Me.LastPageSeperate_CheckBox.Text = "Last Page Seperate "
        Me.LastPageSeperate_CheckBox.UseVisualStyleBackColor = True
        '
        'SecondPageStarton_TB
        '
        Me.SecondPageStarton_TB.Location = New System.Drawing.Point(1543, 75)
        Me.SecondPageStarton_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.SecondPageStarton_TB.Name = "SecondPageStarton_TB"
        Me.SecondPageStarton_TB.Size = New System.Drawing.Size(43, 22)
        Me.SecondPageStarton_TB.TabIndex = 381
        Me.SecondPageStarton_TB.Text = "20"
        '
        'SecondPageItemStart_CheckBox
        '
        Me.SecondPageItemStart_CheckBox.AutoSize = True
        Me.SecondPageItemStart_CheckBox.Location = New System.Drawing.Point(1345, 70)
        Me.SecondPageItemStart_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SecondPageItemStart_CheckBox.Name = "SecondPageItemStart_CheckBox"
        Me.SecondPageItemStart_CheckBox.Size = New System.Drawing.Size(163, 20)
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
        Me.ItemWithRectangle_CheckBox.Size = New System.Drawing.Size(141, 20)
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
        Me.Saved_XML_File_CB.Location = New System.Drawing.Point(864, 90)
        Me.Saved_XML_File_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.Saved_XML_File_CB.Name = "Saved_XML_File_CB"
        Me.Saved_XML_File_CB.Size = New System.Drawing.Size(331, 24)
        Me.Saved_XML_File_CB.TabIndex = 377
        '
        'Prn_Header1_TB
        '
        Me.Prn_Header1_TB.Location = New System.Drawing.Point(236, 71)
        Me.Prn_Header1_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.Prn_Header1_TB.Name = "Prn_Header1_TB"
        Me.Prn_Header1_TB.Size = New System.Drawing.Size(39, 22)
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
        Me.Label222.Size = New System.Drawing.Size(67, 16)
        Me.Label222.TabIndex = 375
        Me.Label222.Text = "Header_1"
        '
        'Prn_Header2_TB
        '
        Me.Prn_Header2_TB.Location = New System.Drawing.Point(236, 97)
        Me.Prn_Header2_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.Prn_Header2_TB.Name = "Prn_Header2_TB"
        Me.Prn_Header2_TB.Size = New System.Drawing.Size(39, 22)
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
        Me.Label223.Size = New System.Drawing.Size(67, 16)
        Me.Label223.TabIndex = 373
        Me.Label223.Text = "Header_2"
        '
        'Prn_Middle1_TB
        '
        Me.Prn_Middle1_TB.Location = New System.Drawing.Point(372, 73)
        Me.Prn_Middle1_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.Prn_Middle1_TB.Name = "Prn_Middle1_TB"
        Me.Prn_Middle1_TB.Size = New System.Drawing.Size(39, 22)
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
        Me.Label220.Size = New System.Drawing.Size(62, 16)
        Me.Label220.TabIndex = 371
        Me.Label220.Text = "Middle_1"
        '
        'Prn_Middle2_TB
        '
        Me.Prn_Middle2_TB.Location = New System.Drawing.Point(372, 98)
        Me.Prn_Middle2_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.Prn_Middle2_TB.Name = "Prn_Middle2_TB"
        Me.Prn_Middle2_TB.Size = New System.Drawing.Size(39, 22)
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
        Me.Label221.Size = New System.Drawing.Size(62, 16)
        Me.Label221.TabIndex = 369
        Me.Label221.Text = "Middle_2"
        '
        'Prn_Footer1_TB
        '
        Me.Prn_Footer1_TB.Location = New System.Drawing.Point(507, 74)
        Me.Prn_Footer1_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.Prn_Footer1_TB.Name = "Prn_Footer1_TB"
        Me.Prn_Footer1_TB.Size = New System.Drawing.Size(39, 22)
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
        Me.Label219.Size = New System.Drawing.Size(60, 16)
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
        Me.Print_TabPage1.Controls.Add(Me.De_PrintSetup_Main_DataGridView1)
        Me.Print_TabPage1.Controls.Add(Me.Print_VC_Details_ListBox)
        Me.Print_TabPage1.Controls.Add(Me.Print_DOC_Details_ListBox)
        Me.Print_TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.Print_TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.Print_TabPage1.Name = "Print_TabPage1"
        Me.Print_TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.Print_TabPage1.Size = New System.Drawing.Size(863, 511)
        Me.Print_TabPage1.TabIndex = 0
        Me.Print_TabPage1.Text = "Main Data, Text,Image, Total"
        Me.Print_TabPage1.UseVisualStyleBackColor = True
        '
        'De_PrintSetup_Main_DataGridView1
        '
        Me.De_PrintSetup_Main_DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_PrintSetup_Main_DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.De_Print_M_DG_Type, Me.De_Print_M_DG_TextName, Me.De_Print_M_DG_Method, Me.De_Print_M_DG_Name, Me.De_Print_M_DG_Rectangle, Me.De_Print_M_DG_RsW_Data, Me.De_Print_M_DG_All_Page_LastPage, Me.De_Print_M_DG_PostFix, Me.De_Print_M_DG_X, Me.De_Print_M_DG_Y, Me.De_Print_M_DG_Width, Me.De_Print_M_DG_Height, Me.De_Print_M_DG_FontSize, Me.De_Print_M_DG_Font, Me.De_Print_M_DG_FontStyle, Me.De_Print_M_DG_FontColor, Me.De_Print_M_DG_BG_Color, Me.De_Print_M_DG_Alignment, Me.De_Print_M_DG_RowAdj, Me.De_Area, Me.De_Addl, Me.De_Print_M_DG_SL})
        Me.De_PrintSetup_Main_DataGridView1.Location = New System.Drawing.Point(3, 1)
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
        De_Print_M_DG_TextName_DefaultCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        De_Print_M_DG_TextName_DefaultCellStyle1.NullValue = Nothing
        De_Print_M_DG_TextName_DefaultCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Print_M_DG_TextName.DefaultCellStyle = De_Print_M_DG_TextName_DefaultCellStyle1
        Me.De_Print_M_DG_TextName.HeaderText = "Text /ImageName.extn/PreFix"
        Me.De_Print_M_DG_TextName.Name = "De_Print_M_DG_TextName"
        Me.De_Print_M_DG_TextName.ToolTipText = "Printing Text or Prefix Contant,/Image Location"
        Me.De_Print_M_DG_TextName.Width = 200
        '
        'De_Print_M_DG_Method
        '
        Me.De_Print_M_DG_Method.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.De_Print_M_DG_Method.HeaderText = "Method"
        Me.De_Print_M_DG_Method.Items.AddRange(New Object() {"ALL", "M01", "M02", "M03", "M04"})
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
        De_Print_M_DG_RsW_Data_DefaultCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.De_Print_M_DG_RsW_Data.DefaultCellStyle = De_Print_M_DG_RsW_Data_DefaultCellStyle1
        Me.De_Print_M_DG_RsW_Data.HeaderText = "Rs_DATA"
        Me.De_Print_M_DG_RsW_Data.Items.AddRange(New Object() {"Amount in Words", "DATA", "Aligned DATA", "DATA_Rounded_2", "DATA_Rd-###,###", "DATA_Rd-#####.##", "DATA_Rd-###,###.##", "DATA_Rd-#####.###", "IN_#,##0.00", "IN_#,##0", "Rectangle_Text"})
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
        Me.Print_VC_Details_ListBox.FormattingEnabled = True
        Me.Print_VC_Details_ListBox.ItemHeight = 16
        Me.Print_VC_Details_ListBox.Location = New System.Drawing.Point(544, 18)
        Me.Print_VC_Details_ListBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Print_VC_Details_ListBox.Name = "Print_VC_Details_ListBox"
        Me.Print_VC_Details_ListBox.Size = New System.Drawing.Size(295, 308)
        Me.Print_VC_Details_ListBox.TabIndex = 362
        '
        'Print_DOC_Details_ListBox
        '
        Me.Print_DOC_Details_ListBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Print_DOC_Details_ListBox.FormattingEnabled = True
        Me.Print_DOC_Details_ListBox.ItemHeight = 16
        Me.Print_DOC_Details_ListBox.Location = New System.Drawing.Point(544, 63)
        Me.Print_DOC_Details_ListBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Print_DOC_Details_ListBox.Name = "Print_DOC_Details_ListBox"
        Me.Print_DOC_Details_ListBox.Size = New System.Drawing.Size(292, 308)
        Me.Print_DOC_Details_ListBox.TabIndex = 363
        '
        'Print_TabPage2
        '
        Me.Print_TabPage2.Controls.Add(Me.De_Itm_Pr_DataGridView)
        Me.Print_TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.Print_TabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.Print_TabPage2.Name = "Print_TabPage2"
        Me.Print_TabPage2.Padding = New System.Windows.Forms.Padding(4)
        Me.Print_TabPage2.Size = New System.Drawing.Size(863, 511)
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
        Me.De_Itm_Pr_DataCalculate.Items.AddRange(New Object() {"DATA", "Formula", "Aligned DATA", "AutoSerialNo", "DATA_Rd_0", "Formula_Rd_0", "DATA_Rd_2", "Formula_Rd_2", "DATA_Rd-###,###", "DATA_Rd-#####.##", "SMRT_Rd-#####.##", "DATA_Rd-###,###.##", "DATA_Rd-#####.###", "IN_#,##0.00", "IN_#,##0", "GST_Tax_Header", "mm/yy", "Text", "Gross/Discount", "GrossDiscount/Price", "SumTax123", "SumTaxAmount123", "IF-IGST-ELSE-SGST", "IF-IGST-ELSE-CGST", "IF-IGST-PER-ELSE-SGST", "IF-IGST-PER-ELSE-CGST", "Multi_Items_WithColName", "Multi_Items"})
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
        Me.De_Itm_Pr_ADC_01.Items.AddRange(New Object() {"Space", "Join", "Next-Line", "/", "+", "-", "*", ":", "()", "[]", " "})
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
        Me.De_Itm_Pr_ADC_02.Items.AddRange(New Object() {"Space", "Join", "Next-Line", "/", "+", "-", "*", ":"})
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
        Me.De_Itm_Pr_ADC_03.Items.AddRange(New Object() {"Space", "Join", "Next-Line", "/", "+", "-", "*", ":"})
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
        Me.De_Itm_Pr_ADC_04.Items.AddRange(New Object() {"Space", "Join", "Next-Line", "/", "+", "-", "*", ":"})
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
        'Print_TabPage3
        '
        Me.Print_TabPage3.Controls.Add(Me.De_Pr_VC_DataGridView1)
        Me.Print_TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.Print_TabPage3.Margin = New System.Windows.Forms.Padding(4)
        Me.Print_TabPage3.Name = "Print_TabPage3"
        Me.Print_TabPage3.Padding = New System.Windows.Forms.Padding(4)
        Me.Print_TabPage3.Size = New System.Drawing.Size(863, 511)
        Me.Print_TabPage3.TabIndex = 2
        Me.Print_TabPage3.Text = "Customer / Vender  Detial and Main Data"
        Me.Print_TabPage3.UseVisualStyleBackColor = True
        '
        'De_Pr_VC_DataGridView1
        '
        Me.De_Pr_VC_DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_Pr_VC_DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.De_Pr_VC_TitleMain, Me.De_Pr_VC_Title, Me.De_Pr_VC_DBName, Me.De_Pr_VC_X, Me.De_Pr_VC_Y, Me.De_Pr_VC_W, Me.De_Pr_VC_H, Me.De_Pr_VC_FontSize, Me.De_Pr_VC_FontName, Me.De_Pr_VC_FontColor, Me.De_Pr_VC_FontStyle, Me.De_Pr_VC_BackColor, Me.De_Pr_VC_Alignment, Me.De_Pr_VC_Area, Me.De_Pr_VC_PrintorNo})
        Me.De_Pr_VC_DataGridView1.Location = New System.Drawing.Point(13, 14)
        Me.De_Pr_VC_DataGridView1.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Pr_VC_DataGridView1.Name = "De_Pr_VC_DataGridView1"
        Me.De_Pr_VC_DataGridView1.RowTemplate.Height = 24
        Me.De_Pr_VC_DataGridView1.Size = New System.Drawing.Size(411, 112)
        Me.De_Pr_VC_DataGridView1.TabIndex = 271
        '
        'De_Pr_VC_TitleMain
        '
        Me.De_Pr_VC_TitleMain.HeaderText = "TitleMain"
        Me.De_Pr_VC_TitleMain.Name = "De_Pr_VC_TitleMain"
        '
        'De_Pr_VC_Title
        '
        Me.De_Pr_VC_Title.HeaderText = "Title"
        Me.De_Pr_VC_Title.Name = "De_Pr_VC_Title"
        '
        'De_Pr_VC_DBName
        '
        Me.De_Pr_VC_DBName.HeaderText = "DBName"
        Me.De_Pr_VC_DBName.Name = "De_Pr_VC_DBName"
        Me.De_Pr_VC_DBName.ReadOnly = True
        Me.De_Pr_VC_DBName.Width = 150
        '
        'De_Pr_VC_X
        '
        Me.De_Pr_VC_X.HeaderText = "X"
        Me.De_Pr_VC_X.Name = "De_Pr_VC_X"
        Me.De_Pr_VC_X.Width = 40
        '
        'De_Pr_VC_Y
        '
        Me.De_Pr_VC_Y.HeaderText = "Y"
        Me.De_Pr_VC_Y.Name = "De_Pr_VC_Y"
        Me.De_Pr_VC_Y.Width = 40
        '
        'De_Pr_VC_W
        '
        Me.De_Pr_VC_W.HeaderText = "W"
        Me.De_Pr_VC_W.Name = "De_Pr_VC_W"
        Me.De_Pr_VC_W.Width = 40
        '
        'De_Pr_VC_H
        '
        Me.De_Pr_VC_H.HeaderText = "H"
        Me.De_Pr_VC_H.Name = "De_Pr_VC_H"
        Me.De_Pr_VC_H.Width = 40
        '
        'De_Pr_VC_FontSize
        '
        Me.De_Pr_VC_FontSize.HeaderText = "FontSize"
        Me.De_Pr_VC_FontSize.Name = "De_Pr_VC_FontSize"
        Me.De_Pr_VC_FontSize.Width = 60
        '
        'De_Pr_VC_FontName
        '
        Me.De_Pr_VC_FontName.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.De_Pr_VC_FontName.HeaderText = "FontName"
        Me.De_Pr_VC_FontName.Name = "De_Pr_VC_FontName"
        Me.De_Pr_VC_FontName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Pr_VC_FontName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'De_Pr_VC_FontColor
        '
        Me.De_Pr_VC_FontColor.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.De_Pr_VC_FontColor.HeaderText = "FontColor"
        Me.De_Pr_VC_FontColor.Items.AddRange(New Object() {"#000000", "#FFFFFF", "#B0171F", "#DC143C", "#FFB6C1", "#FFAEB9", "#EEA2AD", "#CD8C95", "#8B5F65", "#FFC0CB", "#FFB5C5", "#EEA9B8", "#CD919E", "#8B636C", "#DB7093", "#FF82AB", "#EE799F", "#CD6889", "#8B475D", "#FFF0F5", "#EEE0E5", "#CDC1C5", "#8B8386", "#FF3E96", "#EE3A8C", "#CD3278", "#8B2252", "#FF69B4", "#FF6EB4", "#EE6AA7", "#CD6090", "#8B3A62", "#872657", "#FF1493", "#EE1289", "#CD1076", "#8B0A50", "#FF34B3", "#EE30A7", "#CD2990", "#8B1C62", "#C71585", "#D02090", "#DA70D6", "#FF83FA", "#EE7AE9", "#CD69C9", "#8B4789", "#D8BFD8", "#FFE1FF", "#EED2EE", "#CDB5CD", "#8B7B8B", "#FFBBFF", "#EEAEEE", "#CD96CD", "#8B668B", "#DDA0DD", "#EE82EE", "#FF00FF", "#EE00EE", "#CD00CD", "#8B008B", "#800080", "#BA55D3", "#E066FF", "#D15FEE", "#B452CD", "#7A378B", "#9400D3", "#9932CC", "#BF3EFF", "#B23AEE", "#9A32CD", "#68228B", "#4B0082", "#8A2BE2", "#9B30FF", "#912CEE", "#7D26CD", "#551A8B", "#9370DB", "#AB82FF", "#9F79EE", "#8968CD", "#5D478B", "#483D8B", "#8470FF", "#7B68EE", "#6A5ACD", "#836FFF", "#7A67EE", "#6959CD", "#473C8B", "#F8F8FF", "#E6E6FA", "#0000FF", "#0000EE", "#0000CD", "#00008B", "#000080", "#191970", "#3D59AB", "#4169E1", "#4876FF", "#436EEE", "#3A5FCD", "#27408B", "#6495ED", "#B0C4DE", "#CAE1FF", "#BCD2EE", "#A2B5CD", "#6E7B8B", "#778899", "#708090", "#C6E2FF", "#B9D3EE", "#9FB6CD", "#6C7B8B", "#1E90FF", "#1C86EE", "#1874CD", "#104E8B", "#F0F8FF", "#4682B4", "#63B8FF", "#5CACEE", "#4F94CD", "#36648B", "#87CEFA", "#B0E2FF", "#A4D3EE", "#8DB6CD", "#607B8B", "#87CEFF", "#7EC0EE", "#6CA6CD", "#4A708B", "#87CEEB", "#00BFFF", "#00B2EE", "#009ACD", "#00688B", "#33A1C9", "#ADD8E6", "#BFEFFF", "#B2DFEE", "#9AC0CD", "#68838B", "#B0E0E6", "#98F5FF", "#8EE5EE", "#7AC5CD", "#53868B", "#00F5FF", "#00E5EE", "#00C5CD", "#00868B", "#5F9EA0", "#00CED1", "#F0FFFF", "#E0EEEE", "#C1CDCD", "#838B8B", "#E0FFFF", "#D1EEEE", "#B4CDCD", "#7A8B8B", "#BBFFFF", "#AEEEEE", "#96CDCD", "#668B8B", "#2F4F4F", "#97FFFF", "#8DEEEE", "#79CDCD", "#528B8B", "#00FFFF", "#00EEEE", "#00CDCD", "#008B8B", "#008080", "#48D1CC", "#20B2AA", "#03A89E", "#40E0D0", "#808A87", "#00C78C", "#7FFFD4", "#76EEC6", "#66CDAA", "#458B74", "#00FA9A", "#F5FFFA", "#00FF7F", "#00EE76", "#00CD66", "#008B45", "#3CB371", "#54FF9F", "#4EEE94", "#43CD80", "#2E8B57", "#00C957", "#BDFCC9", "#3D9140", "#F0FFF0", "#E0EEE0", "#C1CDC1", "#838B83", "#8FBC8F", "#C1FFC1", "#B4EEB4", "#9BCD9B", "#698B69", "#98FB98", "#9AFF9A", "#90EE90", "#7CCD7C", "#548B54", "#32CD32", "#228B22", "#00FF00", "#00EE00", "#00CD00", "#008B00", "#008000", "#006400", "#308014", "#7CFC00", "#7FFF00", "#76EE00", "#66CD00", "#458B00", "#ADFF2F", "#CAFF70", "#BCEE68", "#A2CD5A", "#6E8B3D", "#556B2F", "#6B8E23", "#C0FF3E", "#B3EE3A", "#9ACD32", "#698B22", "#FFFFF0", "#EEEEE0", "#CDCDC1", "#8B8B83", "#F5F5DC", "#FFFFE0", "#EEEED1", "#CDCDB4", "#8B8B7A", "#FAFAD2", "#FFFF00", "#EEEE00", "#CDCD00", "#8B8B00", "#808069", "#808000", "#BDB76B", "#FFF68F", "#EEE685", "#CDC673", "#8B864E", "#F0E68C", "#EEE8AA", "#FFFACD", "#EEE9BF", "#CDC9A5", "#8B8970", "#FFEC8B", "#EEDC82", "#CDBE70", "#8B814C", "#E3CF57", "#FFD700", "#EEC900", "#CDAD00", "#8B7500", "#FFF8DC", "#EEE8CD", "#CDC8B1", "#8B8878", "#DAA520", "#FFC125", "#EEB422", "#CD9B1D", "#8B6914", "#B8860B", "#FFB90F", "#EEAD0E", "#CD950C", "#8B6508", "#FFA500", "#EE9A00", "#CD8500", "#8B5A00", "#FFFAF0", "#FDF5E6", "#F5DEB3", "#FFE7BA", "#EED8AE", "#CDBA96", "#8B7E66", "#FFE4B5", "#FFEFD5", "#FFEBCD", "#FFDEAD", "#EECFA1", "#CDB38B", "#8B795E", "#FCE6C9", "#D2B48C", "#9C661F", "#FF9912", "#FAEBD7", "#FFEFDB", "#EEDFCC", "#CDC0B0", "#8B8378", "#DEB887", "#FFD39B", "#EEC591", "#CDAA7D", "#8B7355", "#FFE4C4", "#EED5B7", "#CDB79E", "#8B7D6B", "#E3A869", "#ED9121", "#FF8C00", "#FF7F00", "#EE7600", "#CD6600", "#8B4500", "#FF8000", "#FFA54F", "#EE9A49", "#CD853F", "#8B5A2B", "#FAF0E6", "#FFDAB9", "#EECBAD", "#CDAF95", "#8B7765", "#FFF5EE", "#EEE5DE", "#CDC5BF", "#8B8682", "#F4A460", "#C76114", "#D2691E", "#FF7F24", "#EE7621", "#CD661D", "#8B4513", "#292421", "#FF7D40", "#FF6103", "#8A360F", "#A0522D", "#FF8247", "#EE7942", "#CD6839", "#8B4726", "#FFA07A", "#EE9572", "#CD8162", "#8B5742", "#FF7F50", "#FF4500", "#EE4000", "#CD3700", "#8B2500", "#5E2612", "#E9967A", "#FF8C69", "#EE8262", "#CD7054", "#8B4C39", "#FF7256", "#EE6A50", "#CD5B45", "#8B3E2F", "#8A3324", "#FF6347", "#EE5C42", "#CD4F39", "#8B3626", "#FA8072", "#FFE4E1", "#EED5D2", "#CDB7B5", "#8B7D7B", "#FFFAFA", "#EEE9E9", "#CDC9C9", "#8B8989", "#BC8F8F", "#FFC1C1", "#EEB4B4", "#CD9B9B", "#8B6969", "#F08080", "#CD5C5C", "#FF6A6A", "#EE6363", "#8B3A3A", "#CD5555", "#A52A2A", "#FF4040", "#EE3B3B", "#CD3333", "#8B2323", "#B22222", "#FF3030", "#EE2C2C", "#CD2626", "#8B1A1A", "#FF0000", "#EE0000", "#CD0000", "#8B0000", "#800000", "#8E388E", "#7171C6", "#7D9EC0", "#388E8E", "#71C671", "#8E8E38", "#C5C1AA", "#C67171", "#555555", "#1E1E1E", "#282828", "#515151", "#5B5B5B", "#848484", "#8E8E8E", "#AAAAAA", "#B7B7B7", "#C1C1C1", "#EAEAEA", "#F4F4F4", "#FFFFFF", "#F5F5F5", "#DCDCDC", "#D3D3D3", "#C0C0C0", "#A9A9A9", "#808080", "#696969", "#000000", "#FCFCFC", "#FAFAFA", "#F7F7F7", "#F5F5F5", "#F2F2F2", "#F0F0F0", "#EDEDED", "#EBEBEB", "#E8E8E8", "#E5E5E5", "#E3E3E3", "#E0E0E0", "#DEDEDE", "#DBDBDB", "#D9D9D9", "#D6D6D6", "#D4D4D4", "#D1D1D1", "#CFCFCF", "#CCCCCC", "#C9C9C9", "#C7C7C7", "#C4C4C4", "#C2C2C2", "#BFBFBF", "#BDBDBD", "#BABABA", "#B8B8B8", "#B5B5B5", "#B3B3B3", "#B0B0B0", "#ADADAD", "#ABABAB", "#A8A8A8", "#A6A6A6", "#A3A3A3", "#A1A1A1", "#9E9E9E", "#9C9C9C", "#999999", "#969696", "#949494", "#919191", "#8F8F8F", "#8C8C8C", "#8A8A8A", "#878787", "#858585", "#828282", "#7F7F7F", "#7D7D7D", "#7A7A7A", "#787878", "#757575", "#737373", "#707070", "#6E6E6E", "#6B6B6B", "#696969", "#666666", "#636363", "#616161", "#5E5E5E", "#5C5C5C", "#595959", "#575757", "#545454", "#525252", "#4F4F4F", "#4D4D4D", "#4A4A4A", "#474747", "#454545", "#424242", "#404040", "#3D3D3D", "#3B3B3B", "#383838", "#363636", "#333333", "#303030", "#2E2E2E", "#2B2B2B", "#292929", "#262626", "#242424", "#212121", "#1F1F1F", "#1C1C1C", "#1A1A1A", "#171717", "#141414", "#121212", "#0F0F0F", "#0D0D0D", "#0A0A0A", "#080808", "#050505", "#030303"})
        Me.De_Pr_VC_FontColor.Name = "De_Pr_VC_FontColor"
        Me.De_Pr_VC_FontColor.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Pr_VC_FontColor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Pr_VC_FontColor.Width = 80
        '
        'De_Pr_VC_FontStyle
        '
        Me.De_Pr_VC_FontStyle.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.De_Pr_VC_FontStyle.HeaderText = "FontStyle"
        Me.De_Pr_VC_FontStyle.Items.AddRange(New Object() {"Bold", "Regular", "Italic", "Strikeout", "Underline"})
        Me.De_Pr_VC_FontStyle.Name = "De_Pr_VC_FontStyle"
        Me.De_Pr_VC_FontStyle.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Pr_VC_FontStyle.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.De_Pr_VC_FontStyle.Width = 80
        '
        'De_Pr_VC_BackColor
        '
        Me.De_Pr_VC_BackColor.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.De_Pr_VC_BackColor.HeaderText = "BG"
    End Sub

End Class
