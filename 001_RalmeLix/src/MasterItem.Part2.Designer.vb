Partial Class MasterItem
    Inherits System.Windows.Forms.Form

    ' The designer's second part, in its plainest working form: the product entry controls on
    ' TabPage1 (fields in the order getItemData fills them), the brand list on TabPage2, the
    ' product list and the admin group on TabPage3.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        ' TabPage1: left column, the item's code and names, barcode and prices
        Place_Field_Row(Label8, "Label8", "Brand", ComboBox2, "ComboBox2", 70, Nothing, "")
        Place_Field_Row(Label19, "Label19", "Product", ComboBox3, "ComboBox3", 95, Nothing, "")
        Place_Field_Row(Label20, "Label20", "BP Code / No", TextBox9, "TextBox9", 120, Nothing, "")
        TextBox9.Width = 100
        Place_Control(TextBox10, "TextBox10", "", 225, 120, 115)
        Place_Field_Row(Label7, "Label7", "Item Code", TextBox8, "TextBox8", 145, Nothing, "")
        Place_Field_Row(Label5, "Label5", "Item Name", TextBox5, "TextBox5", 170, ClearCB_Name, "ClearCB_Name")
        Place_Field_Row(Label6, "Label6", "Local Language", TextBox6, "TextBox6", 195, ClearCB_LL, "ClearCB_LL")
        Place_Control(TamilButton, "TamilButton", "Lang", 362, 193, 36)
        Place_Field_Row(Label12, "Label12", "Local Lang (Eng)", TextBox7, "TextBox7", 220, ClearCB_LE, "ClearCB_LE")
        Place_Field_Row(Label13, "Label13", "Barcode / Add", TextBox11, "TextBox11", 245, Nothing, "")
        TextBox11.Width = 150
        Place_Control(BCodeAdd_TB, "BCodeAdd_TB", "", 275, 245, 65)
        Place_Field_Row(Label16, "Label16", "MRP", TextBox12, "TextBox12", 270, ClearCB_MRP, "ClearCB_MRP")
        Place_Field_Row(Label27, "Label27", "MSP", TextBox13, "TextBox13", 295, ClearCB_MSP, "ClearCB_MSP")
        Place_Field_Row(Label21, "Label21", "Sales Price 1", SP1_TB, "SP1_TB", 320, ClearCB_SP1, "ClearCB_SP1")
        Place_Field_Row(Label23, "Label23", "Sales Price 2", SP2_TB, "SP2_TB", 345, ClearCB_SP2, "ClearCB_SP2")
        Place_Field_Row(Label24, "Label24", "Sales Price 3", SP3_TB, "SP3_TB", 370, ClearCB_SP3, "ClearCB_SP3")
        Place_Control(Label14, "Label14", "Keep", 334, 56, 40)
        ' middle column: tariff (HSN), its ref, UQC and the three free fields (Field3 is the unit)
        Place_Control(Label15, "Label15", "Tariff / HSN", 400, 130, 70)
        Place_Control(TariffNo, "TariffNo", "", 472, 130, 110)
        Place_Control(ClearCB_Tariff, "ClearCB_Tariff", "", 584, 132, 16)
        Place_Control(HSN_Find_Button8, "HSN_Find_Button8", "Find", 400, 250, 70)
        Place_Control(HsnRef_Label, "HsnRef_Label", "HSN Ref", 400, 155, 70)
        Place_Control(HSN_RefNo_TB, "HSN_RefNo_TB", "0", 472, 155, 110)
        Place_Control(Label18, "Label18", "UQC", 400, 180, 70)
        Place_Control(UQC_ComboBox, "UQC_ComboBox", "", 472, 180, 110)
        Place_Control(Label_2ndHsn, "Label_2ndHsn", "2nd HSN", 400, 230, 70)
        Place_Control(Label26, "Label26", "Field 1", 600, 128, 36)
        Place_Control(Field_1_TB, "Field_1_TB", "", 636, 128, 221)
        Place_Control(ClearCB_F1, "ClearCB_F1", "", 860, 130, 16)
        Place_Control(ClearCB_F2, "ClearCB_F2", "", 860, 155, 16)
        Place_Control(Label25, "Label25", "Unit", 600, 178, 36)
        Place_Control(Field_3_TB, "Field_3_TB", "NOS", 636, 178, 120)
        Field_3_TB.Items.AddRange(New Object() {"NOS", "KGS", "LTR", "MTR", "BOX", "PCS", "SET"})
        Place_Control(ClearCB_F3, "ClearCB_F3", "", 860, 180, 16)
        ' right column: EOF, warranty, stock and the entry options
        Place_Control(Label29, "Label29", "EOF", 880, 70, 80)
        Place_Control(EOFComboBox, "EOFComboBox", "NO", 965, 70, 120)
        EOFComboBox.Items.AddRange(New Object() {"NO", "YES"})
        Place_Control(Label30, "Label30", "Warranty", 880, 95, 80)
        Place_Control(Warranty_TB, "Warranty_TB", "", 965, 95, 100)
        Place_Control(ClearCB_Wrt, "ClearCB_Wrt", "", 1068, 97, 16)
        Place_Control(Label31, "Label31", "Stock Remind", 880, 120, 80)
        Place_Control(StockRemind_TB, "StockRemind_TB", "", 965, 120, 100)
        Place_Control(ClearCB_SRemind, "ClearCB_SRemind", "", 1068, 122, 16)
        Place_Control(Label28, "Label28", "Open Stock", 880, 145, 80)
        Place_Control(OpenStock_TB, "OpenStock_TB", "0", 965, 145, 100)
        Place_Control(UpDateOpenStockCheckBox, "UpDateOpenStockCheckBox", "Update Open Stock", 880, 170, 200)
        Place_Control(AutoNewCheckBox1, "AutoNewCheckBox1", "New after Save", 880, 195, 200)
        Place_Control(F1_TabStopCheckBox1, "F1_TabStopCheckBox1", "Tab Stop", 880, 220, 200)
        Place_Control(LangOffCheckBox, "LangOffCheckBox", "Local Language Off", 880, 245, 200)
        Place_Control(OFFLangAutoCheckBox, "OFFLangAutoCheckBox", "Local Language Auto Off", 880, 270, 200)
        ' grids: the variant rows TextBox8 reads, and the spare list grid
        Place_Control(NewDataGridView2, "NewDataGridView2", "", 10, 520, 540, 180)
        NewDataGridView2.Visible = False
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column24, Me.Column25, Me.Column26, Me.Column27, Me.Column28, Me.Column29, Me.Column30, Me.Column31})
        For Each c As DataGridViewColumn In DataGridView2.Columns
            c.Name = "Column" & (24 + c.Index) : c.HeaderText = c.Name
        Next
        Place_Control(DataGridView2, "DataGridView2", "", 560, 520, 530, 180)
        DataGridView2.Visible = False

        ' TabPage2: brands (dm_brandtable), code and name, Save / Delete
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "Brand"
        Me.TabPage2.BackColor = System.Drawing.Color.DimGray
        Me.TabPage2.Controls.Add(Me.PCC_SV_Panel)
        Me.PCC_SV_Panel.Name = "PCC_SV_Panel"
        Me.PCC_SV_Panel.Dock = DockStyle.Top
        Me.PCC_SV_Panel.Height = 40
        Place_Control(Button3, "Button3", "Save", 10, 5, 80, 30, PCC_SV_Panel)
        Place_Control(Button4, "Button4", "Delete", 100, 5, 80, 30, PCC_SV_Panel)
        Place_Control(Label3, "Label3", "Brand Code", 62, 86, 200, 0, TabPage2)
        Place_Control(TextBox3, "TextBox3", "", 328, 86, 100, 0, TabPage2)
        TextBox3.MaxLength = 2 : TextBox3.CharacterCasing = CharacterCasing.Upper
        Place_Control(Label4, "Label4", "Brand Name", 62, 135, 200, 0, TabPage2)
        Place_Control(TextBox4, "TextBox4", "", 328, 132, 367, 0, TabPage2)
        Place_Control(Label10, "Label10", "...view....", 449, 89, 100, 0, TabPage2)
        Place_Control(ListBox2, "ListBox2", "", 327, 206, 368, 212, TabPage2)

        ' TabPage3: products (dm_producttable) and the admin group
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "Product"
        Me.TabPage3.BackColor = System.Drawing.Color.DimGray
        Me.TabPage3.Controls.Add(Me.BP_S_Panel4)
        Me.BP_S_Panel4.Name = "BP_S_Panel4"
        Me.BP_S_Panel4.Dock = DockStyle.Top
        Me.BP_S_Panel4.Height = 40
        Place_Control(Button5, "Button5", "Save", 10, 5, 80, 30, BP_S_Panel4)
        Place_Control(Button6, "Button6", "Delete", 100, 5, 80, 30, BP_S_Panel4)
        For Each c As Control In New Control() {Temp_ClientID_TextBox, Label9, ListBox1, Label1, Label2, TextBox1, TextBox2}
            Me.TabPage3.Controls.Add(c)
        Next
        Me.TabPage3.Controls.Add(Me.AdminGroup)
        Me.AdminGroup.Name = "AdminGroup"
        Me.AdminGroup.Text = "Admin"
        Me.AdminGroup.Location = New System.Drawing.Point(720, 50)
        Me.AdminGroup.Size = New System.Drawing.Size(370, 420)
        Me.AdminGroup.Visible = False
        Place_Control(Label54, "Label54", "Old data", 10, 20, 150, 0, AdminGroup)
        Place_Control(Show_Old_Data_Button7, "Show_Old_Data_Button7", "Show Old Data", 170, 16, 150, 0, AdminGroup)
        Place_Control(Label37, "Label37", "", 10, 50, 150, 0, AdminGroup)
        Place_Control(Button7, "Button7", "Button7", 170, 46, 150, 0, AdminGroup)
        Place_Control(Label34, "Label34", "Access data", 10, 80, 150, 0, AdminGroup)
        Place_Control(Access_Data_CheckBox1, "Access_Data_CheckBox1", "Access", 170, 78, 150, 0, AdminGroup)
        Place_Control(Label33, "Label33", "Download", 10, 110, 150, 0, AdminGroup)
        Place_Control(Edge_DownLoadButton7, "Edge_DownLoadButton7", "Download", 170, 106, 150, 0, AdminGroup)
        Place_Control(EdgeOld_Data_DataGridView1, "EdgeOld_Data_DataGridView1", "", 10, 140, 350, 270, AdminGroup)
    End Sub

    ''' <summary>One row of TabPage1's left column: label, field and (if any) its keep-on-New box.</summary>
    Private Sub Place_Field_Row(lb As Label, lbName As String, lbText As String, field As Control, fieldName As String, y As Integer, keep As CheckBox, keepName As String)
        Place_Control(lb, lbName, lbText, 10, y, 108)
        Place_Control(field, fieldName, "", 120, y, 220)
        If keep IsNot Nothing Then Place_Control(keep, keepName, "", 344, y + 2, 16)
    End Sub

    Private Sub Place_Control(c As Control, name As String, text As String, x As Integer, y As Integer, w As Integer, Optional h As Integer = 0, Optional parent As Control = Nothing)
        c.Name = name
        c.Text = text
        c.Location = New System.Drawing.Point(x, y)
        c.Width = w
        If h > 0 Then c.Height = h
        If parent IsNot Nothing Then parent.Controls.Add(c)
    End Sub

End Class
