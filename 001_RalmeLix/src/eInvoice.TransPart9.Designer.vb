Partial Class eInvoice
    Inherits System.Windows.Forms.Form

    ' Configures and parents the controls created in InitializeComponent between PortName_TB and
    ' HeadCenter_Panel (export details, job panel, item tab and its grid, head panel children).
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'PortName_TB
        '
        Me.PortName_TB.Location = New System.Drawing.Point(115, 85)
        Me.PortName_TB.Name = "PortName_TB"
        Me.PortName_TB.Size = New System.Drawing.Size(180, 24)
        '
        'ED_port_code
        '
        Me.ED_port_code.Location = New System.Drawing.Point(115, 114)
        Me.ED_port_code.Name = "ED_port_code"
        Me.ED_port_code.Size = New System.Drawing.Size(180, 24)
        '
        'CountryName_CB
        '
        Me.CountryName_CB.Location = New System.Drawing.Point(433, 128)
        Me.CountryName_CB.Name = "CountryName_CB"
        Me.CountryName_CB.Size = New System.Drawing.Size(240, 24)
        '
        'ED_foreign_currency
        '
        Me.ED_foreign_currency.Location = New System.Drawing.Point(433, 98)
        Me.ED_foreign_currency.Name = "ED_foreign_currency"
        Me.ED_foreign_currency.Size = New System.Drawing.Size(120, 24)
        '
        'ED_country_code
        '
        Me.ED_country_code.Location = New System.Drawing.Point(433, 69)
        Me.ED_country_code.Name = "ED_country_code"
        Me.ED_country_code.Size = New System.Drawing.Size(120, 24)
        '
        'ED_ship_bill_date_DTP
        '
        Me.ED_ship_bill_date_DTP.Location = New System.Drawing.Point(260, 56)
        Me.ED_ship_bill_date_DTP.Name = "ED_ship_bill_date_DTP"
        Me.ED_ship_bill_date_DTP.Size = New System.Drawing.Size(20, 22)
        '
        'ED_ship_bill_date
        '
        Me.ED_ship_bill_date.Location = New System.Drawing.Point(115, 56)
        Me.ED_ship_bill_date.Name = "ED_ship_bill_date"
        Me.ED_ship_bill_date.Size = New System.Drawing.Size(140, 22)
        '
        'ED_ship_bill_number
        '
        Me.ED_ship_bill_number.Location = New System.Drawing.Point(115, 27)
        Me.ED_ship_bill_number.Name = "ED_ship_bill_number"
        Me.ED_ship_bill_number.Size = New System.Drawing.Size(180, 22)
        '
        'ED_export_duty
        '
        Me.ED_export_duty.Location = New System.Drawing.Point(433, 40)
        Me.ED_export_duty.Name = "ED_export_duty"
        Me.ED_export_duty.Size = New System.Drawing.Size(120, 22)
        '
        'Label352
        '
        Me.Label352.Location = New System.Drawing.Point(5, 30)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(105, 18)
        Me.Label352.Text = "ship_bill_number"
        Me.Label352.AutoSize = True
        '
        'Label351
        '
        Me.Label351.Location = New System.Drawing.Point(5, 59)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(105, 18)
        Me.Label351.Text = "ship_bill_date"
        Me.Label351.AutoSize = True
        '
        'Label350
        '
        Me.Label350.Location = New System.Drawing.Point(5, 117)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(105, 18)
        Me.Label350.Text = "port_code"
        Me.Label350.AutoSize = True
        '
        'Label348
        '
        Me.Label348.Location = New System.Drawing.Point(310, 101)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(105, 18)
        Me.Label348.Text = "foreign_currency"
        Me.Label348.AutoSize = True
        '
        'Label347
        '
        Me.Label347.Location = New System.Drawing.Point(310, 72)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(105, 18)
        Me.Label347.Text = "country_code"
        Me.Label347.AutoSize = True
        '
        'Label346
        '
        Me.Label346.Location = New System.Drawing.Point(310, 43)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(105, 18)
        Me.Label346.Text = "export_duty"
        Me.Label346.AutoSize = True
        '
        'DM_Panel1
        '
        Me.DM_Panel1.Controls.Add(Me.J_DtOfSale_TB)
        Me.DM_Panel1.Controls.Add(Me.J_KeyNo)
        Me.DM_Panel1.Controls.Add(Me.J_KMS)
        Me.DM_Panel1.Controls.Add(Me.J_DtOfSale)
        Me.DM_Panel1.Controls.Add(Me.Label14)
        Me.DM_Panel1.Controls.Add(Me.J_TypeOfJob)
        Me.DM_Panel1.Controls.Add(Me.Label47)
        Me.DM_Panel1.Controls.Add(Me.Label13)
        Me.DM_Panel1.Controls.Add(Me.J_Remark)
        Me.DM_Panel1.Controls.Add(Me.J_EngNo)
        Me.DM_Panel1.Controls.Add(Me.Label8)
        Me.DM_Panel1.Controls.Add(Me.J_RemDay)
        Me.DM_Panel1.Controls.Add(Me.Label4)
        Me.DM_Panel1.Controls.Add(Me.Label28)
        Me.DM_Panel1.Controls.Add(Me.Label12)
        Me.DM_Panel1.Controls.Add(Me.Label9)
        Me.DM_Panel1.Controls.Add(Me.Label10)
        Me.DM_Panel1.Controls.Add(Me.J_Model)
        Me.DM_Panel1.Controls.Add(Me.J_Color)
        Me.DM_Panel1.Location = New System.Drawing.Point(0, 0)
        Me.DM_Panel1.Name = "DM_Panel1"
        Me.DM_Panel1.Size = New System.Drawing.Size(700, 170)
        Me.DM_Panel1.Visible = False
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(5, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(110, 18)
        Me.Label14.Text = "Model"
        Me.Label14.AutoSize = True
        '
        'J_Model
        '
        Me.J_Model.Location = New System.Drawing.Point(120, 5)
        Me.J_Model.Name = "J_Model"
        Me.J_Model.Size = New System.Drawing.Size(200, 22)
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(5, 38)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(110, 18)
        Me.Label47.Text = "Color"
        Me.Label47.AutoSize = True
        '
        'J_Color
        '
        Me.J_Color.Location = New System.Drawing.Point(120, 35)
        Me.J_Color.Name = "J_Color"
        Me.J_Color.Size = New System.Drawing.Size(200, 22)
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(5, 68)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(110, 18)
        Me.Label13.Text = "Engine No"
        Me.Label13.AutoSize = True
        '
        'J_EngNo
        '
        Me.J_EngNo.Location = New System.Drawing.Point(120, 65)
        Me.J_EngNo.Name = "J_EngNo"
        Me.J_EngNo.Size = New System.Drawing.Size(200, 22)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(5, 98)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 18)
        Me.Label8.Text = "Key No"
        Me.Label8.AutoSize = True
        '
        'J_KeyNo
        '
        Me.J_KeyNo.Location = New System.Drawing.Point(120, 95)
        Me.J_KeyNo.Name = "J_KeyNo"
        Me.J_KeyNo.Size = New System.Drawing.Size(200, 22)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(5, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 18)
        Me.Label4.Text = "KMS"
        Me.Label4.AutoSize = True
        '
        'J_KMS
        '
        Me.J_KMS.Location = New System.Drawing.Point(120, 125)
        Me.J_KMS.Name = "J_KMS"
        Me.J_KMS.Size = New System.Drawing.Size(200, 22)
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(345, 8)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(110, 18)
        Me.Label28.Text = "Type Of Job"
        Me.Label28.AutoSize = True
        '
        'J_TypeOfJob
        '
        Me.J_TypeOfJob.Location = New System.Drawing.Point(460, 5)
        Me.J_TypeOfJob.Name = "J_TypeOfJob"
        Me.J_TypeOfJob.Size = New System.Drawing.Size(200, 22)
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(345, 38)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 18)
        Me.Label12.Text = "Reminder Days"
        Me.Label12.AutoSize = True
        '
        'J_RemDay
        '
        Me.J_RemDay.Location = New System.Drawing.Point(460, 35)
        Me.J_RemDay.Name = "J_RemDay"
        Me.J_RemDay.Size = New System.Drawing.Size(200, 22)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(345, 68)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 18)
        Me.Label9.Text = "Date Of Sale"
        Me.Label9.AutoSize = True
        '
        'J_DtOfSale_TB
        '
        Me.J_DtOfSale_TB.Location = New System.Drawing.Point(460, 65)
        Me.J_DtOfSale_TB.Name = "J_DtOfSale_TB"
        Me.J_DtOfSale_TB.Size = New System.Drawing.Size(200, 22)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(345, 98)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 18)
        Me.Label10.Text = "Remark"
        Me.Label10.AutoSize = True
        '
        'J_Remark
        '
        Me.J_Remark.Location = New System.Drawing.Point(460, 95)
        Me.J_Remark.Name = "J_Remark"
        Me.J_Remark.Size = New System.Drawing.Size(200, 22)
        '
        'J_DtOfSale
        '
        Me.J_DtOfSale.Location = New System.Drawing.Point(665, 35)
        Me.J_DtOfSale.Name = "J_DtOfSale"
        Me.J_DtOfSale.Size = New System.Drawing.Size(20, 22)
        '
        'TabPage_CV_Add1
        '
        Me.TabPage_CV_Add1.Controls.Add(Me.ShowFull_DataMain_btn)
        Me.TabPage_CV_Add1.Controls.Add(Me.De_TotalGrossDiscount)
        Me.TabPage_CV_Add1.Controls.Add(Me.De_TotalGrossDiscount_DAmt)
        Me.TabPage_CV_Add1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_CV_Add1.Name = "TabPage_CV_Add1"
        Me.TabPage_CV_Add1.Size = New System.Drawing.Size(1490, 287)
        Me.TabPage_CV_Add1.Text = "Add1"
        '
        'ShowFull_DataMain_btn
        '
        Me.ShowFull_DataMain_btn.Location = New System.Drawing.Point(10, 10)
        Me.ShowFull_DataMain_btn.Name = "ShowFull_DataMain_btn"
        Me.ShowFull_DataMain_btn.Size = New System.Drawing.Size(150, 27)
        Me.ShowFull_DataMain_btn.Text = "Show Full Data"
        '
        'De_TotalGrossDiscount
        '
        Me.De_TotalGrossDiscount.Location = New System.Drawing.Point(170, 12)
        Me.De_TotalGrossDiscount.Name = "De_TotalGrossDiscount"
        Me.De_TotalGrossDiscount.Size = New System.Drawing.Size(120, 22)
        '
        'De_TotalGrossDiscount_DAmt
        '
        Me.De_TotalGrossDiscount_DAmt.Location = New System.Drawing.Point(300, 12)
        Me.De_TotalGrossDiscount_DAmt.Name = "De_TotalGrossDiscount_DAmt"
        Me.De_TotalGrossDiscount_DAmt.Size = New System.Drawing.Size(120, 22)
        '
        'FormListNo_LB
        '
        Me.FormListNo_LB.Location = New System.Drawing.Point(5, 45)
        Me.FormListNo_LB.Name = "FormListNo_LB"
        Me.FormListNo_LB.Size = New System.Drawing.Size(60, 16)
        Me.FormListNo_LB.AutoSize = True
        '
        'CategoryLB
        '
        Me.CategoryLB.Location = New System.Drawing.Point(70, 45)
        Me.CategoryLB.Name = "CategoryLB"
        Me.CategoryLB.Size = New System.Drawing.Size(60, 16)
        Me.CategoryLB.AutoSize = True
        '
        'Item_TabControl
        '
        Me.Item_TabControl.Controls.Add(Me.Item_Main_TabPage)
        Me.Item_TabControl.Controls.Add(Me.Item_Addl_TabPage)
        Me.Item_TabControl.Location = New System.Drawing.Point(0, 424)
        Me.Item_TabControl.Name = "Item_TabControl"
        Me.Item_TabControl.SelectedIndex = 0
        Me.Item_TabControl.Size = New System.Drawing.Size(790, 256)
        Me.Item_TabControl.Visible = False
        '
        'Item_Main_TabPage
        '
        Me.Item_Main_TabPage.Controls.Add(Me.De_Item_Main_Generator_Panel)
        Me.Item_Main_TabPage.Location = New System.Drawing.Point(4, 25)
        Me.Item_Main_TabPage.Name = "Item_Main_TabPage"
        Me.Item_Main_TabPage.Size = New System.Drawing.Size(782, 227)
        Me.Item_Main_TabPage.Text = "Items"
        '
        'De_Item_Main_Generator_Panel
        '
        Me.De_Item_Main_Generator_Panel.Controls.Add(Me.Prev_Inv_List_GroupBox1)
        Me.De_Item_Main_Generator_Panel.Controls.Add(Me.CBListBox_Panel)
        Me.De_Item_Main_Generator_Panel.Controls.Add(Me.CellMa)
        Me.De_Item_Main_Generator_Panel.Controls.Add(Me.De_Item_Main_Generat_ListBox_DataType)
        Me.De_Item_Main_Generator_Panel.Controls.Add(Me.De_Item_Main_Generat_ListBox)
        Me.De_Item_Main_Generator_Panel.Controls.Add(Me.De_Item_Main_Generator_DG)
        Me.De_Item_Main_Generator_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.De_Item_Main_Generator_Panel.Name = "De_Item_Main_Generator_Panel"
        '
        'Prev_Inv_List_GroupBox1
        '
        Me.Prev_Inv_List_GroupBox1.Controls.Add(Me.Previous_Inv_DG)
        Me.Prev_Inv_List_GroupBox1.Controls.Add(Me.Previous_Inv_ListBox)
        Me.Prev_Inv_List_GroupBox1.Controls.Add(Me.Prev_Close_Btn)
        Me.Prev_Inv_List_GroupBox1.Controls.Add(Me.Button1)
        Me.Prev_Inv_List_GroupBox1.Location = New System.Drawing.Point(25, 0)
        Me.Prev_Inv_List_GroupBox1.Name = "Prev_Inv_List_GroupBox1"
        Me.Prev_Inv_List_GroupBox1.Size = New System.Drawing.Size(700, 285)
        Me.Prev_Inv_List_GroupBox1.Text = "Previous Invoices"
        Me.Prev_Inv_List_GroupBox1.Visible = False
        '
        'Previous_Inv_DG
        '
        Me.Previous_Inv_DG.Location = New System.Drawing.Point(5, 45)
        Me.Previous_Inv_DG.Name = "Previous_Inv_DG"
        Me.Previous_Inv_DG.Size = New System.Drawing.Size(690, 235)
        '
        'Previous_Inv_ListBox
        '
        Me.Previous_Inv_ListBox.Location = New System.Drawing.Point(5, 45)
        Me.Previous_Inv_ListBox.Name = "Previous_Inv_ListBox"
        Me.Previous_Inv_ListBox.Size = New System.Drawing.Size(10, 10)
        Me.Previous_Inv_ListBox.Visible = False
        '
        'Prev_Close_Btn
        '
        Me.Prev_Close_Btn.Location = New System.Drawing.Point(620, 15)
        Me.Prev_Close_Btn.Name = "Prev_Close_Btn"
        Me.Prev_Close_Btn.Size = New System.Drawing.Size(75, 25)
        Me.Prev_Close_Btn.Text = "Close"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(540, 15)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 25)
        Me.Button1.Text = "Button1"
        Me.Button1.Visible = False
        '
        'CBListBox_Panel
        '
        Me.CBListBox_Panel.Controls.Add(Me.CBListBox_Close_Lbl)
        Me.CBListBox_Panel.Controls.Add(Me.CBListBox_LBox)
        Me.CBListBox_Panel.Location = New System.Drawing.Point(200, 30)
        Me.CBListBox_Panel.Name = "CBListBox_Panel"
        Me.CBListBox_Panel.Size = New System.Drawing.Size(220, 180)
        Me.CBListBox_Panel.Visible = False
        '
        'CBListBox_Close_Lbl
        '
        Me.CBListBox_Close_Lbl.Location = New System.Drawing.Point(195, 0)
        Me.CBListBox_Close_Lbl.Name = "CBListBox_Close_Lbl"
        Me.CBListBox_Close_Lbl.Size = New System.Drawing.Size(20, 18)
        Me.CBListBox_Close_Lbl.Text = "X"
        '
        'CBListBox_LBox
        '
        Me.CBListBox_LBox.Location = New System.Drawing.Point(0, 20)
        Me.CBListBox_LBox.Name = "CBListBox_LBox"
        Me.CBListBox_LBox.Size = New System.Drawing.Size(220, 160)
        '
        'CellMa
        '
        Me.CellMa.Location = New System.Drawing.Point(0, 0)
        Me.CellMa.Name = "CellMa"
        Me.CellMa.Size = New System.Drawing.Size(100, 22)
        Me.CellMa.Visible = False
        '
        'De_Item_Main_Generat_ListBox_DataType
        '
        Me.De_Item_Main_Generat_ListBox_DataType.Location = New System.Drawing.Point(0, 0)
        Me.De_Item_Main_Generat_ListBox_DataType.Name = "De_Item_Main_Generat_ListBox_DataType"
        Me.De_Item_Main_Generat_ListBox_DataType.Size = New System.Drawing.Size(10, 10)
        Me.De_Item_Main_Generat_ListBox_DataType.Visible = False
        '
        'De_Item_Main_Generat_ListBox
        '
        Me.De_Item_Main_Generat_ListBox.Location = New System.Drawing.Point(0, 0)
        Me.De_Item_Main_Generat_ListBox.Name = "De_Item_Main_Generat_ListBox"
        Me.De_Item_Main_Generat_ListBox.Size = New System.Drawing.Size(10, 10)
        Me.De_Item_Main_Generat_ListBox.Visible = False
        '
        'De_Item_Main_Generator_DG
        '
        Me.De_Item_Main_Generator_DG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.De_Item_Main_Generator_DG.Name = "De_Item_Main_Generator_DG"
        '
        'Item_Addl_TabPage
        '
        Me.Item_Addl_TabPage.Location = New System.Drawing.Point(4, 25)
        Me.Item_Addl_TabPage.Name = "Item_Addl_TabPage"
        Me.Item_Addl_TabPage.Size = New System.Drawing.Size(782, 227)
        Me.Item_Addl_TabPage.Text = "Additional"
        '
        'HeadCenter_Panel
        '
        Me.HeadCenter_Panel.Controls.Add(Me.Label88)
        Me.HeadCenter_Panel.Controls.Add(Me.Mat_Manipulate_CB)
        Me.HeadCenter_Panel.Controls.Add(Me.CB_MultiHSN)
        Me.HeadCenter_Panel.Controls.Add(Me.Label87)
        Me.HeadCenter_Panel.Controls.Add(Me.Payment_Type_Cbx)
        Me.HeadCenter_Panel.Controls.Add(Me.Label86)
        Me.HeadCenter_Panel.Controls.Add(Me.ComboBox1)
        Me.HeadCenter_Panel.Controls.Add(Me.Label6)
        Me.HeadCenter_Panel.Controls.Add(Me.ExchangeValue_2_TB)
        Me.HeadCenter_Panel.Controls.Add(Me.CurrencySymbol_2_TB)
        Me.HeadCenter_Panel.Controls.Add(Me.ED_country_2_code)
        Me.HeadCenter_Panel.Controls.Add(Me.DSC_Main_Cbx)
        Me.HeadCenter_Panel.Controls.Add(Me.Label122)
        Me.HeadCenter_Panel.Controls.Add(Me.Exchange_Rate_Label)
        Me.HeadCenter_Panel.Controls.Add(Me.CountryCode_Label)
        Me.HeadCenter_Panel.Controls.Add(Me.Method_Cbx)
        Me.HeadCenter_Panel.Controls.Add(Me.Label24)
        Me.HeadCenter_Panel.Controls.Add(Me.Trn_SupplyType_Cbx)
    End Sub

End Class
