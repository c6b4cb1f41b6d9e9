Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Plainest working layout: every declared control, parented, named and reachable; the
    'grids get their columns from Start_Execute.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Item_DG = New System.Windows.Forms.DataGridView()
        Me.Main_DG = New System.Windows.Forms.DataGridView()
        Me.INV_Json = New System.Windows.Forms.RichTextBox()
        Me.Batch_DG = New System.Windows.Forms.DataGridView()
        Me.T_Main_DG = New System.Windows.Forms.DataGridView()
        Me.T_Item_DG = New System.Windows.Forms.DataGridView()
        Me.DBBK_SettingSavedDataGridView = New System.Windows.Forms.DataGridView()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CoNameSettingGroupBox1 = New System.Windows.Forms.GroupBox()
        Me.AutoBackinHrs_TB = New System.Windows.Forms.TextBox()
        Me.AutoBackHrs_CB = New System.Windows.Forms.CheckBox()
        Me.ManufactureNorm_CB = New System.Windows.Forms.CheckBox()
        Me.Enable2ndHSN_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Br_Code_LB = New System.Windows.Forms.Label()
        Me.DefComdTimeOut_CB = New System.Windows.Forms.ComboBox()
        Me.Br_Code_TB = New System.Windows.Forms.TextBox()
        Me.ENLocation_CheckBox = New System.Windows.Forms.CheckBox()
        Me.EnableHSNMultiTax_CB = New System.Windows.Forms.CheckBox()
        Me.Inventroy_CB = New System.Windows.Forms.CheckBox()
        Me.VoucherEntry_CheckBox = New System.Windows.Forms.CheckBox()
        Me.OldJournal_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Co_Bank_Ac_Type_TB = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Co_Bank_IFSC_TB = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Co_BankAc_No_TB = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Co_BankDetails_TB = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.bc_DGV_Module = New System.Windows.Forms.DataGridView()
        Me.CountryCodeComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Br_Inv_Enable_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Veh_Mgmt_DB_CheckBox = New System.Windows.Forms.CheckBox()
        Me.MultiBackup_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.CompanyAddressPlace_4 = New System.Windows.Forms.TextBox()
        Me.CompanyAddressPlace_3 = New System.Windows.Forms.TextBox()
        Me.UpdateAuto_CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.B2cl_Cutoff_Amount_CB = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Login_CheckBox = New System.Windows.Forms.CheckBox()
        Me.FromStateComboBox1 = New System.Windows.Forms.ComboBox()
        Me.SaveDFaultCompanyIDButton2 = New System.Windows.Forms.Button()
        Me.Save2Button1 = New System.Windows.Forms.Button()
        Me.Chg_ClientidPanel1 = New System.Windows.Forms.Panel()
        Me.SaveDefaulclientIDtButton1 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Chg_ClientId_ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Chg_ClientID_Button3 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CompanyID = New System.Windows.Forms.ComboBox()
        Me.ChangeCompanyID_Button2 = New System.Windows.Forms.Button()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.De_OT_FinancialYear = New System.Windows.Forms.ComboBox()
        Me.CompanyNo_LB = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ChangeFYButton = New System.Windows.Forms.Button()
        Me.CompanyAddressPlace_2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CompanyName_TextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CompanyAddressPlace = New System.Windows.Forms.TextBox()
        Me.Company_GSTNo = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Shipper_DG = New System.Windows.Forms.DataGridView()
        Me.Buyer_DG = New System.Windows.Forms.DataGridView()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Temp_DtTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PinCode_TB = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Locality_TB = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Email_TB = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.PhoneNo_TB = New System.Windows.Forms.TextBox()
        Me.Item_Json = New System.Windows.Forms.RichTextBox()
        Me.Main_Json = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.All_Item_Json = New System.Windows.Forms.RichTextBox()
        Me.TempItem_RT = New System.Windows.Forms.RichTextBox()
        Me.QrCode_RT = New System.Windows.Forms.RichTextBox()
        Me.Pic = New System.Windows.Forms.PictureBox()
        Me.Authorise_RT = New System.Windows.Forms.RichTextBox()
        Me.Full_DG = New System.Windows.Forms.DataGridView()
        Me.Authorised = New System.Windows.Forms.RichTextBox()
        Me.Toten_Access_RT = New System.Windows.Forms.RichTextBox()
        Me.Authorised_RT = New System.Windows.Forms.RichTextBox()
        Me.EI_IRNRichTextBox = New System.Windows.Forms.RichTextBox()
        Me.EI_Send_Details_RT = New System.Windows.Forms.RichTextBox()
        Me.Try_Btn = New System.Windows.Forms.Button()
        Me.Main_MA = New System.Windows.Forms.RichTextBox()
        Me.Adq_Items = New System.Windows.Forms.RichTextBox()
        Me.Authorise_Master_RT = New System.Windows.Forms.RichTextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.StateTB = New System.Windows.Forms.ComboBox()
        Me.Error_Text_RT = New System.Windows.Forms.RichTextBox()
        Me.Irn_RT = New System.Windows.Forms.RichTextBox()
        Me.SignedQRCode_RT = New System.Windows.Forms.RichTextBox()
        Me.SignedInvoice_RT = New System.Windows.Forms.RichTextBox()
        Me.EwbValidTill_TB = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.requestId_TB = New System.Windows.Forms.TextBox()
        Me.alert_TB = New System.Windows.Forms.TextBox()
        Me.Status_TB = New System.Windows.Forms.TextBox()
        Me.EinvoicePdf_TB = New System.Windows.Forms.TextBox()
        Me.QRCodeUrl_TB = New System.Windows.Forms.TextBox()
        Me.EwbDt_TB = New System.Windows.Forms.TextBox()
        Me.EwbNo_TB = New System.Windows.Forms.TextBox()
        Me.AckDt_TB = New System.Windows.Forms.TextBox()
        Me.AckNo_TB = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.QueryDataGridView = New System.Windows.Forms.DataGridView()
        Me.Authorise_Master_Production_RT = New System.Windows.Forms.RichTextBox()
        Me.PictureBox_Gif = New System.Windows.Forms.PictureBox()
        Me.OKFirst_RichTextBox = New System.Windows.Forms.RichTextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Shipping_RTB = New System.Windows.Forms.RichTextBox()
        Me.Dispatch_RTB = New System.Windows.Forms.RichTextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Legal_Name_TB = New System.Windows.Forms.TextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Export_Details_Null_RTB = New System.Windows.Forms.RichTextBox()
        Me.Export_Details_Data_RTB = New System.Windows.Forms.RichTextBox()
        Me.Export_Main_Json = New System.Windows.Forms.RichTextBox()
        Me.Export_Item_Json = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.TransferText_TextBox = New System.Windows.Forms.TextBox()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.AutoScroll = True
        Me.TabControl1.Controls.Add(Me.TabPage1)
        '
        Me.Item_DG.Location = New System.Drawing.Point(5, 5)
        Me.Item_DG.Name = "Item_DG"
        Me.Item_DG.Size = New System.Drawing.Size(1560, 220)
        Me.TabPage1.Controls.Add(Me.Item_DG)
        '
        Me.Main_DG.Location = New System.Drawing.Point(5, 230)
        Me.Main_DG.Name = "Main_DG"
        Me.Main_DG.Size = New System.Drawing.Size(1560, 260)
        Me.TabPage1.Controls.Add(Me.Main_DG)
        '
        Me.Batch_DG.Location = New System.Drawing.Point(5, 495)
        Me.Batch_DG.Name = "Batch_DG"
        Me.Batch_DG.Size = New System.Drawing.Size(500, 150)
        Me.TabPage1.Controls.Add(Me.Batch_DG)
        '
        Me.T_Main_DG.Location = New System.Drawing.Point(510, 495)
        Me.T_Main_DG.Name = "T_Main_DG"
        Me.T_Main_DG.Size = New System.Drawing.Size(500, 150)
        Me.TabPage1.Controls.Add(Me.T_Main_DG)
        '
        Me.T_Item_DG.Location = New System.Drawing.Point(1015, 495)
        Me.T_Item_DG.Name = "T_Item_DG"
        Me.T_Item_DG.Size = New System.Drawing.Size(500, 150)
        Me.TabPage1.Controls.Add(Me.T_Item_DG)
        '
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.AutoScroll = True
        Me.TabControl1.Controls.Add(Me.TabPage2)
        '
        Me.CoNameSettingGroupBox1.Location = New System.Drawing.Point(5, 5)
        Me.CoNameSettingGroupBox1.Name = "CoNameSettingGroupBox1"
        Me.CoNameSettingGroupBox1.Size = New System.Drawing.Size(1560, 560)
        Me.CoNameSettingGroupBox1.Text = "CoNameSettingGroupBox1"
        Me.TabPage2.Controls.Add(Me.CoNameSettingGroupBox1)
        '
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.AutoScroll = True
        Me.TabControl1.Controls.Add(Me.TabPage3)
        '
        Me.INV_Json.Location = New System.Drawing.Point(5, 5)
        Me.INV_Json.Name = "INV_Json"
        Me.INV_Json.Size = New System.Drawing.Size(360, 90)
        Me.INV_Json.Text = ""
        Me.TabPage3.Controls.Add(Me.INV_Json)
        '
        Me.Temp_DtTimePicker.Location = New System.Drawing.Point(370, 5)
        Me.Temp_DtTimePicker.Name = "Temp_DtTimePicker"
        Me.Temp_DtTimePicker.Size = New System.Drawing.Size(200, 22)
        Me.TabPage3.Controls.Add(Me.Temp_DtTimePicker)
        '
        Me.Item_Json.Location = New System.Drawing.Point(575, 5)
        Me.Item_Json.Name = "Item_Json"
        Me.Item_Json.Size = New System.Drawing.Size(360, 90)
        Me.Item_Json.Text = ""
        Me.TabPage3.Controls.Add(Me.Item_Json)
        '
        Me.Main_Json.Location = New System.Drawing.Point(940, 5)
        Me.Main_Json.Name = "Main_Json"
        Me.Main_Json.Size = New System.Drawing.Size(360, 90)
        Me.Main_Json.Text = ""
        Me.TabPage3.Controls.Add(Me.Main_Json)
        '
        Me.RichTextBox4.Location = New System.Drawing.Point(5, 100)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(360, 90)
        Me.RichTextBox4.Text = ""
        Me.TabPage3.Controls.Add(Me.RichTextBox4)
        '
        Me.All_Item_Json.Location = New System.Drawing.Point(370, 100)
        Me.All_Item_Json.Name = "All_Item_Json"
        Me.All_Item_Json.Size = New System.Drawing.Size(360, 90)
        Me.All_Item_Json.Text = ""
        Me.TabPage3.Controls.Add(Me.All_Item_Json)
        '
        Me.TempItem_RT.Location = New System.Drawing.Point(735, 100)
        Me.TempItem_RT.Name = "TempItem_RT"
        Me.TempItem_RT.Size = New System.Drawing.Size(360, 90)
        Me.TempItem_RT.Text = ""
        Me.TabPage3.Controls.Add(Me.TempItem_RT)
        '
        Me.Main_MA.Location = New System.Drawing.Point(1100, 100)
        Me.Main_MA.Name = "Main_MA"
        Me.Main_MA.Size = New System.Drawing.Size(360, 90)
        Me.Main_MA.Text = ""
        Me.TabPage3.Controls.Add(Me.Main_MA)
        '
        Me.Adq_Items.Location = New System.Drawing.Point(5, 195)
        Me.Adq_Items.Name = "Adq_Items"
        Me.Adq_Items.Size = New System.Drawing.Size(360, 90)
        Me.Adq_Items.Text = ""
        Me.TabPage3.Controls.Add(Me.Adq_Items)
        '
        Me.TransferText_TextBox.Location = New System.Drawing.Point(370, 195)
        Me.TransferText_TextBox.Name = "TransferText_TextBox"
        Me.TransferText_TextBox.Size = New System.Drawing.Size(160, 22)
        Me.TransferText_TextBox.Text = ""
        Me.TabPage3.Controls.Add(Me.TransferText_TextBox)
        '
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "TabPage4"
        Me.TabPage4.AutoScroll = True
        Me.TabControl1.Controls.Add(Me.TabPage4)
        '
        Me.Authorise_RT.Location = New System.Drawing.Point(5, 5)
        Me.Authorise_RT.Name = "Authorise_RT"
        Me.Authorise_RT.Size = New System.Drawing.Size(360, 90)
        Me.Authorise_RT.Text = ""
        Me.TabPage4.Controls.Add(Me.Authorise_RT)
        '
        Me.Authorised.Location = New System.Drawing.Point(370, 5)
        Me.Authorised.Name = "Authorised"
        Me.Authorised.Size = New System.Drawing.Size(360, 90)
        Me.Authorised.Text = ""
        Me.TabPage4.Controls.Add(Me.Authorised)
        '
        Me.Toten_Access_RT.Location = New System.Drawing.Point(735, 5)
        Me.Toten_Access_RT.Name = "Toten_Access_RT"
        Me.Toten_Access_RT.Size = New System.Drawing.Size(360, 90)
        Me.Toten_Access_RT.Text = ""
        Me.TabPage4.Controls.Add(Me.Toten_Access_RT)
        '
        Me.Authorised_RT.Location = New System.Drawing.Point(1100, 5)
        Me.Authorised_RT.Name = "Authorised_RT"
        Me.Authorised_RT.Size = New System.Drawing.Size(360, 90)
        Me.Authorised_RT.Text = ""
        Me.TabPage4.Controls.Add(Me.Authorised_RT)
        '
        Me.EI_IRNRichTextBox.Location = New System.Drawing.Point(5, 100)
        Me.EI_IRNRichTextBox.Name = "EI_IRNRichTextBox"
        Me.EI_IRNRichTextBox.Size = New System.Drawing.Size(360, 90)
        Me.EI_IRNRichTextBox.Text = ""
        Me.TabPage4.Controls.Add(Me.EI_IRNRichTextBox)
        '
        Me.EI_Send_Details_RT.Location = New System.Drawing.Point(370, 100)
        Me.EI_Send_Details_RT.Name = "EI_Send_Details_RT"
        Me.EI_Send_Details_RT.Size = New System.Drawing.Size(360, 90)
        Me.EI_Send_Details_RT.Text = ""
        Me.TabPage4.Controls.Add(Me.EI_Send_Details_RT)
        '
        Me.Try_Btn.Location = New System.Drawing.Point(735, 100)
        Me.Try_Btn.Name = "Try_Btn"
        Me.Try_Btn.Size = New System.Drawing.Size(140, 30)
        Me.Try_Btn.Text = "Try_Btn"
        Me.TabPage4.Controls.Add(Me.Try_Btn)
        '
        Me.Authorise_Master_RT.Location = New System.Drawing.Point(880, 100)
        Me.Authorise_Master_RT.Name = "Authorise_Master_RT"
        Me.Authorise_Master_RT.Size = New System.Drawing.Size(360, 90)
        Me.Authorise_Master_RT.Text = ""
        Me.TabPage4.Controls.Add(Me.Authorise_Master_RT)
        '
        Me.Authorise_Master_Production_RT.Location = New System.Drawing.Point(5, 195)
        Me.Authorise_Master_Production_RT.Name = "Authorise_Master_Production_RT"
        Me.Authorise_Master_Production_RT.Size = New System.Drawing.Size(360, 90)
        Me.Authorise_Master_Production_RT.Text = ""
        Me.TabPage4.Controls.Add(Me.Authorise_Master_Production_RT)
        '
        Me.OKFirst_RichTextBox.Location = New System.Drawing.Point(370, 195)
        Me.OKFirst_RichTextBox.Name = "OKFirst_RichTextBox"
        Me.OKFirst_RichTextBox.Size = New System.Drawing.Size(360, 90)
        Me.OKFirst_RichTextBox.Text = ""
        Me.TabPage4.Controls.Add(Me.OKFirst_RichTextBox)
        '
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Text = "TabPage5"
        Me.TabPage5.AutoScroll = True
        Me.TabControl1.Controls.Add(Me.TabPage5)
        '
        Me.QrCode_RT.Location = New System.Drawing.Point(5, 5)
        Me.QrCode_RT.Name = "QrCode_RT"
        Me.QrCode_RT.Size = New System.Drawing.Size(360, 90)
        Me.QrCode_RT.Text = ""
        Me.TabPage5.Controls.Add(Me.QrCode_RT)
        '
        Me.Pic.Location = New System.Drawing.Point(370, 5)
        Me.Pic.Name = "Pic"
        Me.Pic.Size = New System.Drawing.Size(150, 150)
        Me.TabPage5.Controls.Add(Me.Pic)
        '
        Me.Error_Text_RT.Location = New System.Drawing.Point(525, 5)
        Me.Error_Text_RT.Name = "Error_Text_RT"
        Me.Error_Text_RT.Size = New System.Drawing.Size(360, 90)
        Me.Error_Text_RT.Text = ""
        Me.TabPage5.Controls.Add(Me.Error_Text_RT)
        '
        Me.Irn_RT.Location = New System.Drawing.Point(890, 5)
        Me.Irn_RT.Name = "Irn_RT"
        Me.Irn_RT.Size = New System.Drawing.Size(360, 90)
        Me.Irn_RT.Text = ""
        Me.TabPage5.Controls.Add(Me.Irn_RT)
        '
        Me.SignedQRCode_RT.Location = New System.Drawing.Point(5, 160)
        Me.SignedQRCode_RT.Name = "SignedQRCode_RT"
        Me.SignedQRCode_RT.Size = New System.Drawing.Size(360, 90)
        Me.SignedQRCode_RT.Text = ""
        Me.TabPage5.Controls.Add(Me.SignedQRCode_RT)
        '
        Me.SignedInvoice_RT.Location = New System.Drawing.Point(370, 160)
        Me.SignedInvoice_RT.Name = "SignedInvoice_RT"
        Me.SignedInvoice_RT.Size = New System.Drawing.Size(360, 90)
        Me.SignedInvoice_RT.Text = ""
        Me.TabPage5.Controls.Add(Me.SignedInvoice_RT)
        '
        Me.EwbValidTill_TB.Location = New System.Drawing.Point(735, 160)
        Me.EwbValidTill_TB.Name = "EwbValidTill_TB"
        Me.EwbValidTill_TB.Size = New System.Drawing.Size(160, 22)
        Me.EwbValidTill_TB.Text = ""
        Me.TabPage5.Controls.Add(Me.EwbValidTill_TB)
        '
        Me.TextBox5.Location = New System.Drawing.Point(900, 160)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(160, 22)
        Me.TextBox5.Text = ""
        Me.TabPage5.Controls.Add(Me.TextBox5)
        '
        Me.TextBox6.Location = New System.Drawing.Point(1065, 160)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(160, 22)
        Me.TextBox6.Text = ""
        Me.TabPage5.Controls.Add(Me.TextBox6)
        '
        Me.requestId_TB.Location = New System.Drawing.Point(1230, 160)
        Me.requestId_TB.Name = "requestId_TB"
        Me.requestId_TB.Size = New System.Drawing.Size(160, 22)
        Me.requestId_TB.Text = ""
        Me.TabPage5.Controls.Add(Me.requestId_TB)
        '
        Me.alert_TB.Location = New System.Drawing.Point(1395, 160)
        Me.alert_TB.Name = "alert_TB"
        Me.alert_TB.Size = New System.Drawing.Size(160, 22)
        Me.alert_TB.Text = ""
        Me.TabPage5.Controls.Add(Me.alert_TB)
        '
        Me.Status_TB.Location = New System.Drawing.Point(5, 255)
        Me.Status_TB.Name = "Status_TB"
        Me.Status_TB.Size = New System.Drawing.Size(160, 22)
        Me.Status_TB.Text = ""
        Me.TabPage5.Controls.Add(Me.Status_TB)
        '
        Me.EinvoicePdf_TB.Location = New System.Drawing.Point(170, 255)
        Me.EinvoicePdf_TB.Name = "EinvoicePdf_TB"
        Me.EinvoicePdf_TB.Size = New System.Drawing.Size(160, 22)
        Me.EinvoicePdf_TB.Text = ""
        Me.TabPage5.Controls.Add(Me.EinvoicePdf_TB)
        '
        Me.QRCodeUrl_TB.Location = New System.Drawing.Point(335, 255)
        Me.QRCodeUrl_TB.Name = "QRCodeUrl_TB"
        Me.QRCodeUrl_TB.Size = New System.Drawing.Size(160, 22)
        Me.QRCodeUrl_TB.Text = ""
        Me.TabPage5.Controls.Add(Me.QRCodeUrl_TB)
        '
        Me.EwbDt_TB.Location = New System.Drawing.Point(500, 255)
        Me.EwbDt_TB.Name = "EwbDt_TB"
        Me.EwbDt_TB.Size = New System.Drawing.Size(160, 22)
        Me.EwbDt_TB.Text = ""
        Me.TabPage5.Controls.Add(Me.EwbDt_TB)
        '
        Me.EwbNo_TB.Location = New System.Drawing.Point(665, 255)
        Me.EwbNo_TB.Name = "EwbNo_TB"
        Me.EwbNo_TB.Size = New System.Drawing.Size(160, 22)
        Me.EwbNo_TB.Text = ""
        Me.TabPage5.Controls.Add(Me.EwbNo_TB)
        '
        Me.AckDt_TB.Location = New System.Drawing.Point(830, 255)
        Me.AckDt_TB.Name = "AckDt_TB"
        Me.AckDt_TB.Size = New System.Drawing.Size(160, 22)
        Me.AckDt_TB.Text = ""
        Me.TabPage5.Controls.Add(Me.AckDt_TB)
        '
        Me.AckNo_TB.Location = New System.Drawing.Point(995, 255)
        Me.AckNo_TB.Name = "AckNo_TB"
        Me.AckNo_TB.Size = New System.Drawing.Size(160, 22)
        Me.AckNo_TB.Text = ""
        Me.TabPage5.Controls.Add(Me.AckNo_TB)
        '
        Me.PictureBox_Gif.Location = New System.Drawing.Point(1160, 255)
        Me.PictureBox_Gif.Name = "PictureBox_Gif"
        Me.PictureBox_Gif.Size = New System.Drawing.Size(150, 150)
        Me.TabPage5.Controls.Add(Me.PictureBox_Gif)
        '
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Text = "TabPage6"
        Me.TabPage6.AutoScroll = True
        Me.TabControl1.Controls.Add(Me.TabPage6)
        '
        Me.Shipper_DG.Location = New System.Drawing.Point(5, 5)
        Me.Shipper_DG.Name = "Shipper_DG"
        Me.Shipper_DG.Size = New System.Drawing.Size(700, 180)
        Me.TabPage6.Controls.Add(Me.Shipper_DG)
        '
        Me.Buyer_DG.Location = New System.Drawing.Point(710, 5)
        Me.Buyer_DG.Name = "Buyer_DG"
        Me.Buyer_DG.Size = New System.Drawing.Size(700, 180)
        Me.TabPage6.Controls.Add(Me.Buyer_DG)
        '
        Me.Label2.Location = New System.Drawing.Point(1415, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 20)
        Me.Label2.Text = "Label2"
        Me.TabPage6.Controls.Add(Me.Label2)
        '
        Me.PinCode_TB.Location = New System.Drawing.Point(5, 190)
        Me.PinCode_TB.Name = "PinCode_TB"
        Me.PinCode_TB.Size = New System.Drawing.Size(160, 22)
        Me.PinCode_TB.Text = ""
        Me.TabPage6.Controls.Add(Me.PinCode_TB)
        '
        Me.Label1.Location = New System.Drawing.Point(170, 190)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 20)
        Me.Label1.Text = "Label1"
        Me.TabPage6.Controls.Add(Me.Label1)
        '
        Me.Locality_TB.Location = New System.Drawing.Point(305, 190)
        Me.Locality_TB.Name = "Locality_TB"
        Me.Locality_TB.Size = New System.Drawing.Size(160, 22)
        Me.Locality_TB.Text = ""
        Me.TabPage6.Controls.Add(Me.Locality_TB)
        '
        Me.Label70.Location = New System.Drawing.Point(470, 190)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(130, 20)
        Me.Label70.Text = "Label70"
        Me.TabPage6.Controls.Add(Me.Label70)
        '
        Me.Email_TB.Location = New System.Drawing.Point(605, 190)
        Me.Email_TB.Name = "Email_TB"
        Me.Email_TB.Size = New System.Drawing.Size(160, 22)
        Me.Email_TB.Text = ""
        Me.TabPage6.Controls.Add(Me.Email_TB)
        '
        Me.Label71.Location = New System.Drawing.Point(770, 190)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(130, 20)
        Me.Label71.Text = "Label71"
        Me.TabPage6.Controls.Add(Me.Label71)
        '
        Me.PhoneNo_TB.Location = New System.Drawing.Point(905, 190)
        Me.PhoneNo_TB.Name = "PhoneNo_TB"
        Me.PhoneNo_TB.Size = New System.Drawing.Size(160, 22)
        Me.PhoneNo_TB.Text = ""
        Me.TabPage6.Controls.Add(Me.PhoneNo_TB)
        '
        Me.Full_DG.Location = New System.Drawing.Point(5, 217)
        Me.Full_DG.Name = "Full_DG"
        Me.Full_DG.Size = New System.Drawing.Size(700, 180)
        Me.TabPage6.Controls.Add(Me.Full_DG)
        '
        Me.Label73.Location = New System.Drawing.Point(710, 217)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(130, 20)
        Me.Label73.Text = "Label73"
        Me.TabPage6.Controls.Add(Me.Label73)
        '
        Me.StateTB.Location = New System.Drawing.Point(845, 217)
        Me.StateTB.Name = "StateTB"
        Me.StateTB.Size = New System.Drawing.Size(160, 24)
        Me.StateTB.Text = ""
        Me.TabPage6.Controls.Add(Me.StateTB)
        '
        Me.Shipping_RTB.Location = New System.Drawing.Point(1010, 217)
        Me.Shipping_RTB.Name = "Shipping_RTB"
        Me.Shipping_RTB.Size = New System.Drawing.Size(360, 90)
        Me.Shipping_RTB.Text = ""
        Me.TabPage6.Controls.Add(Me.Shipping_RTB)
        '
        Me.Dispatch_RTB.Location = New System.Drawing.Point(5, 402)
        Me.Dispatch_RTB.Name = "Dispatch_RTB"
        Me.Dispatch_RTB.Size = New System.Drawing.Size(360, 90)
        Me.Dispatch_RTB.Text = ""
        Me.TabPage6.Controls.Add(Me.Dispatch_RTB)
        '
        Me.Label72.Location = New System.Drawing.Point(370, 402)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(130, 20)
        Me.Label72.Text = "Label72"
        Me.TabPage6.Controls.Add(Me.Label72)
        '
        Me.Legal_Name_TB.Location = New System.Drawing.Point(505, 402)
        Me.Legal_Name_TB.Name = "Legal_Name_TB"
        Me.Legal_Name_TB.Size = New System.Drawing.Size(160, 22)
        Me.Legal_Name_TB.Text = ""
        Me.TabPage6.Controls.Add(Me.Legal_Name_TB)
        '
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Text = "TabPage7"
        Me.TabPage7.AutoScroll = True
        Me.TabControl1.Controls.Add(Me.TabPage7)
        '
        Me.DBBK_SettingSavedDataGridView.Location = New System.Drawing.Point(5, 5)
        Me.DBBK_SettingSavedDataGridView.Name = "DBBK_SettingSavedDataGridView"
        Me.DBBK_SettingSavedDataGridView.Size = New System.Drawing.Size(700, 180)
        Me.TabPage7.Controls.Add(Me.DBBK_SettingSavedDataGridView)
        '
        Me.bc_DGV_Module.Location = New System.Drawing.Point(710, 5)
        Me.bc_DGV_Module.Name = "bc_DGV_Module"
        Me.bc_DGV_Module.Size = New System.Drawing.Size(700, 180)
        Me.TabPage7.Controls.Add(Me.bc_DGV_Module)
        '
        Me.DataGridView2.Location = New System.Drawing.Point(5, 190)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(700, 180)
        Me.TabPage7.Controls.Add(Me.DataGridView2)
        '
        Me.QueryDataGridView.Location = New System.Drawing.Point(710, 190)
        Me.QueryDataGridView.Name = "QueryDataGridView"
        Me.QueryDataGridView.Size = New System.Drawing.Size(700, 180)
        Me.TabPage7.Controls.Add(Me.QueryDataGridView)
        '
        Me.Export_Details_Null_RTB.Location = New System.Drawing.Point(5, 375)
        Me.Export_Details_Null_RTB.Name = "Export_Details_Null_RTB"
        Me.Export_Details_Null_RTB.Size = New System.Drawing.Size(360, 90)
        Me.Export_Details_Null_RTB.Text = ""
        Me.TabPage7.Controls.Add(Me.Export_Details_Null_RTB)
        '
        Me.Export_Details_Data_RTB.Location = New System.Drawing.Point(370, 375)
        Me.Export_Details_Data_RTB.Name = "Export_Details_Data_RTB"
        Me.Export_Details_Data_RTB.Size = New System.Drawing.Size(360, 90)
        Me.Export_Details_Data_RTB.Text = ""
        Me.TabPage7.Controls.Add(Me.Export_Details_Data_RTB)
        '
        Me.Export_Main_Json.Location = New System.Drawing.Point(735, 375)
        Me.Export_Main_Json.Name = "Export_Main_Json"
        Me.Export_Main_Json.Size = New System.Drawing.Size(360, 90)
        Me.Export_Main_Json.Text = ""
        Me.TabPage7.Controls.Add(Me.Export_Main_Json)
        '
        Me.Export_Item_Json.Location = New System.Drawing.Point(1100, 375)
        Me.Export_Item_Json.Name = "Export_Item_Json"
        Me.Export_Item_Json.Size = New System.Drawing.Size(360, 90)
        Me.Export_Item_Json.Text = ""
        Me.TabPage7.Controls.Add(Me.Export_Item_Json)
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(5, 470)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(360, 90)
        Me.RichTextBox1.Text = ""
        Me.TabPage7.Controls.Add(Me.RichTextBox1)
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(370, 470)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(360, 90)
        Me.RichTextBox2.Text = ""
        Me.TabPage7.Controls.Add(Me.RichTextBox2)
        '
        Me.AutoBackinHrs_TB.Location = New System.Drawing.Point(5, 20)
        Me.AutoBackinHrs_TB.Name = "AutoBackinHrs_TB"
        Me.AutoBackinHrs_TB.Size = New System.Drawing.Size(160, 22)
        Me.AutoBackinHrs_TB.Text = ""
        Me.CoNameSettingGroupBox1.Controls.Add(Me.AutoBackinHrs_TB)
        '
        Me.AutoBackHrs_CB.Location = New System.Drawing.Point(170, 20)
        Me.AutoBackHrs_CB.Name = "AutoBackHrs_CB"
        Me.AutoBackHrs_CB.Size = New System.Drawing.Size(200, 24)
        Me.AutoBackHrs_CB.Text = "AutoBackHrs_CB"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.AutoBackHrs_CB)
        '
        Me.ManufactureNorm_CB.Location = New System.Drawing.Point(375, 20)
        Me.ManufactureNorm_CB.Name = "ManufactureNorm_CB"
        Me.ManufactureNorm_CB.Size = New System.Drawing.Size(200, 24)
        Me.ManufactureNorm_CB.Text = "ManufactureNorm_CB"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.ManufactureNorm_CB)
        '
        Me.Enable2ndHSN_CheckBox.Location = New System.Drawing.Point(580, 20)
        Me.Enable2ndHSN_CheckBox.Name = "Enable2ndHSN_CheckBox"
        Me.Enable2ndHSN_CheckBox.Size = New System.Drawing.Size(200, 24)
        Me.Enable2ndHSN_CheckBox.Text = "Enable2ndHSN_CheckBox"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Enable2ndHSN_CheckBox)
        '
        Me.Label59.Location = New System.Drawing.Point(785, 20)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(130, 20)
        Me.Label59.Text = "Label59"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Label59)
        '
        Me.Br_Code_LB.Location = New System.Drawing.Point(920, 20)
        Me.Br_Code_LB.Name = "Br_Code_LB"
        Me.Br_Code_LB.Size = New System.Drawing.Size(130, 20)
        Me.Br_Code_LB.Text = "Br_Code_LB"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Br_Code_LB)
        '
        Me.DefComdTimeOut_CB.Location = New System.Drawing.Point(1055, 20)
        Me.DefComdTimeOut_CB.Name = "DefComdTimeOut_CB"
        Me.DefComdTimeOut_CB.Size = New System.Drawing.Size(160, 24)
        Me.DefComdTimeOut_CB.Text = ""
        Me.CoNameSettingGroupBox1.Controls.Add(Me.DefComdTimeOut_CB)
        '
        Me.Br_Code_TB.Location = New System.Drawing.Point(1220, 20)
        Me.Br_Code_TB.Name = "Br_Code_TB"
        Me.Br_Code_TB.Size = New System.Drawing.Size(160, 22)
        Me.Br_Code_TB.Text = ""
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Br_Code_TB)
        '
        Me.ENLocation_CheckBox.Location = New System.Drawing.Point(5, 49)
        Me.ENLocation_CheckBox.Name = "ENLocation_CheckBox"
        Me.ENLocation_CheckBox.Size = New System.Drawing.Size(200, 24)
        Me.ENLocation_CheckBox.Text = "ENLocation_CheckBox"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.ENLocation_CheckBox)
        '
        Me.EnableHSNMultiTax_CB.Location = New System.Drawing.Point(210, 49)
        Me.EnableHSNMultiTax_CB.Name = "EnableHSNMultiTax_CB"
        Me.EnableHSNMultiTax_CB.Size = New System.Drawing.Size(200, 24)
        Me.EnableHSNMultiTax_CB.Text = "EnableHSNMultiTax_CB"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.EnableHSNMultiTax_CB)
        '
        Me.Inventroy_CB.Location = New System.Drawing.Point(415, 49)
        Me.Inventroy_CB.Name = "Inventroy_CB"
        Me.Inventroy_CB.Size = New System.Drawing.Size(200, 24)
        Me.Inventroy_CB.Text = "Inventroy_CB"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Inventroy_CB)
        '
        Me.VoucherEntry_CheckBox.Location = New System.Drawing.Point(620, 49)
        Me.VoucherEntry_CheckBox.Name = "VoucherEntry_CheckBox"
        Me.VoucherEntry_CheckBox.Size = New System.Drawing.Size(200, 24)
        Me.VoucherEntry_CheckBox.Text = "VoucherEntry_CheckBox"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.VoucherEntry_CheckBox)
        '
        Me.OldJournal_CheckBox.Location = New System.Drawing.Point(825, 49)
        Me.OldJournal_CheckBox.Name = "OldJournal_CheckBox"
        Me.OldJournal_CheckBox.Size = New System.Drawing.Size(200, 24)
        Me.OldJournal_CheckBox.Text = "OldJournal_CheckBox"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.OldJournal_CheckBox)
        '
        Me.Label55.Location = New System.Drawing.Point(1030, 49)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(130, 20)
        Me.Label55.Text = "Label55"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Label55)
        '
        Me.Co_Bank_Ac_Type_TB.Location = New System.Drawing.Point(1165, 49)
        Me.Co_Bank_Ac_Type_TB.Name = "Co_Bank_Ac_Type_TB"
        Me.Co_Bank_Ac_Type_TB.Size = New System.Drawing.Size(160, 22)
        Me.Co_Bank_Ac_Type_TB.Text = ""
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Co_Bank_Ac_Type_TB)
        '
        Me.Label54.Location = New System.Drawing.Point(1330, 49)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(130, 20)
        Me.Label54.Text = "Label54"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Label54)
        '
        Me.Co_Bank_IFSC_TB.Location = New System.Drawing.Point(5, 78)
        Me.Co_Bank_IFSC_TB.Name = "Co_Bank_IFSC_TB"
        Me.Co_Bank_IFSC_TB.Size = New System.Drawing.Size(160, 22)
        Me.Co_Bank_IFSC_TB.Text = ""
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Co_Bank_IFSC_TB)
        '
        Me.Label53.Location = New System.Drawing.Point(170, 78)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(130, 20)
        Me.Label53.Text = "Label53"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Label53)
        '
        Me.Co_BankAc_No_TB.Location = New System.Drawing.Point(305, 78)
        Me.Co_BankAc_No_TB.Name = "Co_BankAc_No_TB"
        Me.Co_BankAc_No_TB.Size = New System.Drawing.Size(160, 22)
        Me.Co_BankAc_No_TB.Text = ""
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Co_BankAc_No_TB)
        '
        Me.Label52.Location = New System.Drawing.Point(470, 78)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(130, 20)
        Me.Label52.Text = "Label52"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Label52)
        '
        Me.Co_BankDetails_TB.Location = New System.Drawing.Point(605, 78)
        Me.Co_BankDetails_TB.Name = "Co_BankDetails_TB"
        Me.Co_BankDetails_TB.Size = New System.Drawing.Size(160, 22)
        Me.Co_BankDetails_TB.Text = ""
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Co_BankDetails_TB)
        '
        Me.Label51.Location = New System.Drawing.Point(770, 78)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(130, 20)
        Me.Label51.Text = "Label51"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Label51)
        '
        Me.Label50.Location = New System.Drawing.Point(905, 78)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(130, 20)
        Me.Label50.Text = "Label50"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Label50)
        '
        Me.Label49.Location = New System.Drawing.Point(1040, 78)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(130, 20)
        Me.Label49.Text = "Label49"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Label49)
        '
        Me.CountryCodeComboBox1.Location = New System.Drawing.Point(1175, 78)
        Me.CountryCodeComboBox1.Name = "CountryCodeComboBox1"
        Me.CountryCodeComboBox1.Size = New System.Drawing.Size(160, 24)
        Me.CountryCodeComboBox1.Text = ""
        Me.CoNameSettingGroupBox1.Controls.Add(Me.CountryCodeComboBox1)
        '
        Me.Br_Inv_Enable_CheckBox.Location = New System.Drawing.Point(1340, 78)
        Me.Br_Inv_Enable_CheckBox.Name = "Br_Inv_Enable_CheckBox"
        Me.Br_Inv_Enable_CheckBox.Size = New System.Drawing.Size(200, 24)
        Me.Br_Inv_Enable_CheckBox.Text = "Br_Inv_Enable_CheckBox"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Br_Inv_Enable_CheckBox)
        '
        Me.Veh_Mgmt_DB_CheckBox.Location = New System.Drawing.Point(5, 107)
        Me.Veh_Mgmt_DB_CheckBox.Name = "Veh_Mgmt_DB_CheckBox"
        Me.Veh_Mgmt_DB_CheckBox.Size = New System.Drawing.Size(200, 24)
        Me.Veh_Mgmt_DB_CheckBox.Text = "Veh_Mgmt_DB_CheckBox"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Veh_Mgmt_DB_CheckBox)
        '
        Me.MultiBackup_CheckBox.Location = New System.Drawing.Point(210, 107)
        Me.MultiBackup_CheckBox.Name = "MultiBackup_CheckBox"
        Me.MultiBackup_CheckBox.Size = New System.Drawing.Size(200, 24)
        Me.MultiBackup_CheckBox.Text = "MultiBackup_CheckBox"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.MultiBackup_CheckBox)
        '
        Me.Label46.Location = New System.Drawing.Point(415, 107)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(130, 20)
        Me.Label46.Text = "Label46"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Label46)
        '
        Me.CompanyAddressPlace_4.Location = New System.Drawing.Point(550, 107)
        Me.CompanyAddressPlace_4.Name = "CompanyAddressPlace_4"
        Me.CompanyAddressPlace_4.Size = New System.Drawing.Size(160, 22)
        Me.CompanyAddressPlace_4.Text = ""
        Me.CoNameSettingGroupBox1.Controls.Add(Me.CompanyAddressPlace_4)
        '
        Me.CompanyAddressPlace_3.Location = New System.Drawing.Point(715, 107)
        Me.CompanyAddressPlace_3.Name = "CompanyAddressPlace_3"
        Me.CompanyAddressPlace_3.Size = New System.Drawing.Size(160, 22)
        Me.CompanyAddressPlace_3.Text = ""
        Me.CoNameSettingGroupBox1.Controls.Add(Me.CompanyAddressPlace_3)
        '
        Me.UpdateAuto_CheckBox1.Location = New System.Drawing.Point(880, 107)
        Me.UpdateAuto_CheckBox1.Name = "UpdateAuto_CheckBox1"
        Me.UpdateAuto_CheckBox1.Size = New System.Drawing.Size(200, 24)
        Me.UpdateAuto_CheckBox1.Text = "UpdateAuto_CheckBox1"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.UpdateAuto_CheckBox1)
        '
        Me.Label31.Location = New System.Drawing.Point(1085, 107)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(130, 20)
        Me.Label31.Text = "Label31"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Label31)
        '
        Me.B2cl_Cutoff_Amount_CB.Location = New System.Drawing.Point(1220, 107)
        Me.B2cl_Cutoff_Amount_CB.Name = "B2cl_Cutoff_Amount_CB"
        Me.B2cl_Cutoff_Amount_CB.Size = New System.Drawing.Size(160, 24)
        Me.B2cl_Cutoff_Amount_CB.Text = ""
        Me.CoNameSettingGroupBox1.Controls.Add(Me.B2cl_Cutoff_Amount_CB)
        '
        Me.Label30.Location = New System.Drawing.Point(1385, 107)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(130, 20)
        Me.Label30.Text = "Label30"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Label30)
        '
        Me.Login_CheckBox.Location = New System.Drawing.Point(5, 136)
        Me.Login_CheckBox.Name = "Login_CheckBox"
        Me.Login_CheckBox.Size = New System.Drawing.Size(200, 24)
        Me.Login_CheckBox.Text = "Login_CheckBox"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Login_CheckBox)
        '
        Me.FromStateComboBox1.Location = New System.Drawing.Point(210, 136)
        Me.FromStateComboBox1.Name = "FromStateComboBox1"
        Me.FromStateComboBox1.Size = New System.Drawing.Size(160, 24)
        Me.FromStateComboBox1.Text = ""
        Me.CoNameSettingGroupBox1.Controls.Add(Me.FromStateComboBox1)
        '
        Me.SaveDFaultCompanyIDButton2.Location = New System.Drawing.Point(375, 136)
        Me.SaveDFaultCompanyIDButton2.Name = "SaveDFaultCompanyIDButton2"
        Me.SaveDFaultCompanyIDButton2.Size = New System.Drawing.Size(140, 30)
        Me.SaveDFaultCompanyIDButton2.Text = "SaveDFaultCompanyIDButton2"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.SaveDFaultCompanyIDButton2)
        '
        Me.Save2Button1.Location = New System.Drawing.Point(520, 136)
        Me.Save2Button1.Name = "Save2Button1"
        Me.Save2Button1.Size = New System.Drawing.Size(140, 30)
        Me.Save2Button1.Text = "Save2Button1"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Save2Button1)
        '
        Me.Chg_ClientidPanel1.Location = New System.Drawing.Point(665, 136)
        Me.Chg_ClientidPanel1.Name = "Chg_ClientidPanel1"
        Me.Chg_ClientidPanel1.Size = New System.Drawing.Size(330, 120)
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Chg_ClientidPanel1)
        '
        Me.Label14.Location = New System.Drawing.Point(1000, 136)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(130, 20)
        Me.Label14.Text = "Label14"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Label14)
        '
        Me.CompanyID.Location = New System.Drawing.Point(1135, 136)
        Me.CompanyID.Name = "CompanyID"
        Me.CompanyID.Size = New System.Drawing.Size(160, 24)
        Me.CompanyID.Text = ""
        Me.CoNameSettingGroupBox1.Controls.Add(Me.CompanyID)
        '
        Me.ChangeCompanyID_Button2.Location = New System.Drawing.Point(1300, 136)
        Me.ChangeCompanyID_Button2.Name = "ChangeCompanyID_Button2"
        Me.ChangeCompanyID_Button2.Size = New System.Drawing.Size(140, 30)
        Me.ChangeCompanyID_Button2.Text = "ChangeCompanyID_Button2"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.ChangeCompanyID_Button2)
        '
        Me.Label42.Location = New System.Drawing.Point(5, 261)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(130, 20)
        Me.Label42.Text = "Label42"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Label42)
        '
        Me.De_OT_FinancialYear.Location = New System.Drawing.Point(140, 261)
        Me.De_OT_FinancialYear.Name = "De_OT_FinancialYear"
        Me.De_OT_FinancialYear.Size = New System.Drawing.Size(160, 24)
        Me.De_OT_FinancialYear.Text = ""
        Me.CoNameSettingGroupBox1.Controls.Add(Me.De_OT_FinancialYear)
        '
        Me.CompanyNo_LB.Location = New System.Drawing.Point(305, 261)
        Me.CompanyNo_LB.Name = "CompanyNo_LB"
        Me.CompanyNo_LB.Size = New System.Drawing.Size(130, 20)
        Me.CompanyNo_LB.Text = "CompanyNo_LB"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.CompanyNo_LB)
        '
        Me.Label13.Location = New System.Drawing.Point(440, 261)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 20)
        Me.Label13.Text = "Label13"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Label13)
        '
        Me.ChangeFYButton.Location = New System.Drawing.Point(575, 261)
        Me.ChangeFYButton.Name = "ChangeFYButton"
        Me.ChangeFYButton.Size = New System.Drawing.Size(140, 30)
        Me.ChangeFYButton.Text = "ChangeFYButton"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.ChangeFYButton)
        '
        Me.CompanyAddressPlace_2.Location = New System.Drawing.Point(720, 261)
        Me.CompanyAddressPlace_2.Name = "CompanyAddressPlace_2"
        Me.CompanyAddressPlace_2.Size = New System.Drawing.Size(160, 22)
        Me.CompanyAddressPlace_2.Text = ""
        Me.CoNameSettingGroupBox1.Controls.Add(Me.CompanyAddressPlace_2)
        '
        Me.Label6.Location = New System.Drawing.Point(885, 261)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 20)
        Me.Label6.Text = "Label6"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Label6)
        '
        Me.CompanyName_TextBox.Location = New System.Drawing.Point(1020, 261)
        Me.CompanyName_TextBox.Name = "CompanyName_TextBox"
        Me.CompanyName_TextBox.Size = New System.Drawing.Size(160, 22)
        Me.CompanyName_TextBox.Text = ""
        Me.CoNameSettingGroupBox1.Controls.Add(Me.CompanyName_TextBox)
        '
        Me.Label7.Location = New System.Drawing.Point(1185, 261)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(130, 20)
        Me.Label7.Text = "Label7"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Label7)
        '
        Me.CompanyAddressPlace.Location = New System.Drawing.Point(1320, 261)
        Me.CompanyAddressPlace.Name = "CompanyAddressPlace"
        Me.CompanyAddressPlace.Size = New System.Drawing.Size(160, 22)
        Me.CompanyAddressPlace.Text = ""
        Me.CoNameSettingGroupBox1.Controls.Add(Me.CompanyAddressPlace)
        '
        Me.Company_GSTNo.Location = New System.Drawing.Point(5, 296)
        Me.Company_GSTNo.Name = "Company_GSTNo"
        Me.Company_GSTNo.Size = New System.Drawing.Size(160, 22)
        Me.Company_GSTNo.Text = ""
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Company_GSTNo)
        '
        Me.Label12.Location = New System.Drawing.Point(170, 296)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(130, 20)
        Me.Label12.Text = "Label12"
        Me.CoNameSettingGroupBox1.Controls.Add(Me.Label12)
        '
        Me.SaveDefaulclientIDtButton1.Location = New System.Drawing.Point(5, 5)
        Me.SaveDefaulclientIDtButton1.Name = "SaveDefaulclientIDtButton1"
        Me.SaveDefaulclientIDtButton1.Size = New System.Drawing.Size(140, 30)
        Me.SaveDefaulclientIDtButton1.Text = "SaveDefaulclientIDtButton1"
        Me.Chg_ClientidPanel1.Controls.Add(Me.SaveDefaulclientIDtButton1)
        '
        Me.Label25.Location = New System.Drawing.Point(150, 5)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(130, 20)
        Me.Label25.Text = "Label25"
        Me.Chg_ClientidPanel1.Controls.Add(Me.Label25)
        '
        Me.Chg_ClientId_ComboBox1.Location = New System.Drawing.Point(5, 40)
        Me.Chg_ClientId_ComboBox1.Name = "Chg_ClientId_ComboBox1"
        Me.Chg_ClientId_ComboBox1.Size = New System.Drawing.Size(160, 24)
        Me.Chg_ClientId_ComboBox1.Text = ""
        Me.Chg_ClientidPanel1.Controls.Add(Me.Chg_ClientId_ComboBox1)
        '
        Me.Chg_ClientID_Button3.Location = New System.Drawing.Point(170, 40)
        Me.Chg_ClientID_Button3.Name = "Chg_ClientID_Button3"
        Me.Chg_ClientID_Button3.Size = New System.Drawing.Size(140, 30)
        Me.Chg_ClientID_Button3.Text = "Chg_ClientID_Button3"
        Me.Chg_ClientidPanel1.Controls.Add(Me.Chg_ClientID_Button3)
        '
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        '
        Me.ClientSize = New System.Drawing.Size(1580, 900)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "MainForm"
        Me.Text = "GST E-Invoice"
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
