Partial Class Form1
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

    'Plainest working form: every declared control, its parent, Name, Text and a visible place.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.MasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VendorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvMasterMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiscountTaxOnProductUnitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountHeadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoginSettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FinalAccountingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TBPLBSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpeningBalanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpeningStockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransactionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InwardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtherReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomersSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VendorsSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesVsReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseVsPaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentRegisterBillPayableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptRegisterBillReceivableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DealerDistributerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesVsPurchaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MouldRawMaterialReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RawMaterialVsProductionMaterialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductionMaterialWithConsumptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PendingReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JobWorkReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.JobWorkInwardOutwardDateWiseToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SummaryInwardOutwardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ALLVCSummaryInwardOutwardToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LedgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JournalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VoucherToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiptToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BILL_R_ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bill_Pay_ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DB_No_TB = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ErrorTextbox = New System.Windows.Forms.TextBox()
        Me.Connect_GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CloseLabel = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Btn_ConnMain = New System.Windows.Forms.Button()
        Me.Password_TB = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.User_CB = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Database_CB = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Host_CB = New System.Windows.Forms.ComboBox()
        Me.ServerSettingPanel = New System.Windows.Forms.Panel()
        Me._ClientID = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CheckConnection_Button = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me._pass_TB = New System.Windows.Forms.TextBox()
        Me.ShowPwdTExt_CheckBox1 = New System.Windows.Forms.CheckBox()
        Me._port1_TB = New System.Windows.Forms.TextBox()
        Me._user_TB = New System.Windows.Forms.TextBox()
        Me._host_TB = New System.Windows.Forms.TextBox()
        Me.Save_Host_Button1 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LoginPanel1 = New System.Windows.Forms.Panel()
        Me.DB_Label = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Location_LB = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CategoryLB = New System.Windows.Forms.Label()
        Me.SystemNo = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LoginPersonName = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.LoginTime = New System.Windows.Forms.Label()
        Me.MysqlButton = New System.Windows.Forms.Button()
        Me.SqlButton = New System.Windows.Forms.Button()
        Me._ClientIDMssql = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Port_TB = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Btn_ConnSave = New System.Windows.Forms.Button()
        Me.DashboardMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Menu_Color_GroupBox = New System.Windows.Forms.GroupBox()
        Me.Out_TextBox = New System.Windows.Forms.TextBox()
        Me.HSN_DataGridViewPP = New System.Windows.Forms.DataGridView()
        Me.MenuColor_FSTR_Text = New System.Windows.Forms.TextBox()
        Me.MCol_Row_LB = New System.Windows.Forms.Label()
        Me.MenuColorClose_LB = New System.Windows.Forms.Label()
        Me.MCol_Col_LB = New System.Windows.Forms.Label()
        Me.MenuColor_DG = New System.Windows.Forms.DataGridView()
        Me.BG_AREA_ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BG_AREA_R = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BG_AREA_Green = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BG_AREA_Yellow = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BG_AREA_DEF_USER_DEF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BG_AREA_CLIENT_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BG_AREA_COMPANY_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.MenuColor_Set_GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.MenuColorFY_CheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox_Error = New System.Windows.Forms.GroupBox()
        Me.Error_Label = New System.Windows.Forms.Label()
        Me.MCol_PlusValue_ComboBox = New System.Windows.Forms.ComboBox()
        Me.MCol_RowName_LB = New System.Windows.Forms.Label()
        Me.MenuColorMinus_Button = New System.Windows.Forms.Button()
        Me.MenuColorPlus_Button = New System.Windows.Forms.Button()
        Me.MenuColor_Default_Refresh_Button = New System.Windows.Forms.Button()
        Me.SaveDFaultCompanyIDButton2 = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.MCol_Col_Name_LB = New System.Windows.Forms.Label()
        Me.MainFormColor_ComboBox = New System.Windows.Forms.ComboBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.MP_RC0ComboBox = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.FY_GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cLOSE_fy_gROUP_Label = New System.Windows.Forms.Label()
        Me.De_OT_FinancialYear = New System.Windows.Forms.ComboBox()
        Me.ChangeFYButton = New System.Windows.Forms.Button()
        Me.PC_Panel1 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Renewal_LicenceNo_LB = New System.Windows.Forms.Label()
        Me.LocaL_IPAddress_LB = New System.Windows.Forms.Label()
        Me.PackageName_LB = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.LicenseNo = New System.Windows.Forms.Label()
        Me.ClientID1 = New System.Windows.Forms.Label()
        Me.RenewalTB = New System.Windows.Forms.Label()
        Me.CompanyIDforAll = New System.Windows.Forms.Label()
        Me.Demo = New System.Windows.Forms.Label()
        Me.FinancialYearforAll = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DirAll = New System.Windows.Forms.Label()
        Me.ColorPanel = New System.Windows.Forms.Panel()
        Me.EndDateCuttoff = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.CompanyName_LB = New System.Windows.Forms.Label()
        Me.AddressLine_LB = New System.Windows.Forms.Label()
        Me.Goto_ListBox = New System.Windows.Forms.ListBox()
        Me.ASoftware_Name = New System.Windows.Forms.Label()
        Me.Scroll_Text = New System.Windows.Forms.Label()
        Me._CompanyIDMssql = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me._CompanyID = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Server_Label = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.BackEnd_Version_DG = New System.Windows.Forms.DataGridView()
        Me.SettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Temp_DTP = New System.Windows.Forms.DateTimePicker()
        Me.ManipulateTransactionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullScreen_Cbx = New System.Windows.Forms.CheckBox()
        Me.currentCutoff = New System.Windows.Forms.Label()
        Me.DateCutoff = New System.Windows.Forms.Label()
        Me.LicenceInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._Online_DB_TB = New System.Windows.Forms.TextBox()
        Me.Online_Label = New System.Windows.Forms.Label()
        Me.OnLIneCheckBox = New System.Windows.Forms.CheckBox()
        Me.RenewalTimer = New System.Windows.Forms.Timer(Me.components)
        Me.New_Update_Label = New System.Windows.Forms.Label()
        Me.ToolTip_ALL = New System.Windows.Forms.ToolTip(Me.components)
        Me._LocalIP = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me._PC_Name = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.AddUserButton1 = New System.Windows.Forms.Button()
        Me.Show_ServerSetup_Btn = New System.Windows.Forms.Button()
        Me.LOGINToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupRestoreOtherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HSN_MenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FTP_Check_Btn = New System.Windows.Forms.Button()
        Me.downloadfile_btn = New System.Windows.Forms.Button()
        Me.File_Up_Btn = New System.Windows.Forms.Button()
        Me.TransactionReportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoTo_Button = New System.Windows.Forms.Button()
        Me.OpeningBalanceToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpeningStockToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TBPLBSToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Show_Details = New System.Windows.Forms.Button()
        Me.LicenceInfo_Btn = New System.Windows.Forms.Button()
        Me.ShowLicence_LB = New System.Windows.Forms.Label()
        Me.Server_Dated_LB = New System.Windows.Forms.Label()
        Me.AutoBackupTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Manufacturer_MenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripCreate = New System.Windows.Forms.ToolStripMenuItem()
        Me.MachineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmployeeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NormsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutomaticConversionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DirectConversionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProcessMachiningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProcessVendorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutwardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InwardToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductVsCustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SuspendLayout()
        '
        'Menu tree
        '
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MasterToolStripMenuItem, Me.TransactionToolStripMenuItem, Me.InwardToolStripMenuItem, Me.ToolStripMenuItem1, Me.ReportToolStripMenuItem, Me.Manufacturer_MenuItem, Me.SettingToolStripMenuItem, Me.DashboardMenuItem3})
        Me.MasterToolStripMenuItem.Name = "MasterToolStripMenuItem"
        Me.MasterToolStripMenuItem.Text = "Master"
        Me.MasterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomerToolStripMenuItem, Me.VendorToolStripMenuItem, Me.ProductsToolStripMenuItem, Me.InvMasterMenuItem, Me.AccountHeadToolStripMenuItem, Me.FinalAccountingToolStripMenuItem})
        Me.CustomerToolStripMenuItem.Name = "CustomerToolStripMenuItem"
        Me.CustomerToolStripMenuItem.Text = "Customer"
        Me.VendorToolStripMenuItem.Name = "VendorToolStripMenuItem"
        Me.VendorToolStripMenuItem.Text = "Vendor"
        Me.ProductsToolStripMenuItem.Name = "ProductsToolStripMenuItem"
        Me.ProductsToolStripMenuItem.Text = "Products"
        Me.InvMasterMenuItem.Name = "InvMasterMenuItem"
        Me.InvMasterMenuItem.Text = "Tax / HSN"
        Me.InvMasterMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TaxToolStripMenuItem, Me.HSN_MenuItem3, Me.DiscountTaxOnProductUnitToolStripMenuItem})
        Me.TaxToolStripMenuItem.Name = "TaxToolStripMenuItem"
        Me.TaxToolStripMenuItem.Text = "Tax"
        Me.HSN_MenuItem3.Name = "HSN_MenuItem3"
        Me.HSN_MenuItem3.Text = "HSN"
        Me.DiscountTaxOnProductUnitToolStripMenuItem.Name = "DiscountTaxOnProductUnitToolStripMenuItem"
        Me.DiscountTaxOnProductUnitToolStripMenuItem.Text = "Discount / Tax on Product Unit"
        Me.AccountHeadToolStripMenuItem.Name = "AccountHeadToolStripMenuItem"
        Me.AccountHeadToolStripMenuItem.Text = "Account Head"
        Me.FinalAccountingToolStripMenuItem.Name = "FinalAccountingToolStripMenuItem"
        Me.FinalAccountingToolStripMenuItem.Text = "Final Accounting"
        Me.FinalAccountingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TBPLBSToolStripMenuItem, Me.OpeningBalanceToolStripMenuItem, Me.OpeningStockToolStripMenuItem})
        Me.TBPLBSToolStripMenuItem.Name = "TBPLBSToolStripMenuItem"
        Me.TBPLBSToolStripMenuItem.Text = "TB / P&&L / BS"
        Me.OpeningBalanceToolStripMenuItem.Name = "OpeningBalanceToolStripMenuItem"
        Me.OpeningBalanceToolStripMenuItem.Text = "Opening Balance"
        Me.OpeningStockToolStripMenuItem.Name = "OpeningStockToolStripMenuItem"
        Me.OpeningStockToolStripMenuItem.Text = "Opening Stock"
        Me.TransactionToolStripMenuItem.Name = "TransactionToolStripMenuItem"
        Me.TransactionToolStripMenuItem.Text = "Transaction"
        Me.InwardToolStripMenuItem.Name = "InwardToolStripMenuItem"
        Me.InwardToolStripMenuItem.Text = "Inward"
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Text = "Accounts"
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedgerToolStripMenuItem, Me.VoucherToolStripMenuItem1, Me.JournalToolStripMenuItem, Me.OpeningBalanceToolStripMenuItem1, Me.OpeningStockToolStripMenuItem1, Me.TBPLBSToolStripMenuItem1})
        Me.LedgerToolStripMenuItem.Name = "LedgerToolStripMenuItem"
        Me.LedgerToolStripMenuItem.Text = "Ledger"
        Me.VoucherToolStripMenuItem1.Name = "VoucherToolStripMenuItem1"
        Me.VoucherToolStripMenuItem1.Text = "Voucher"
        Me.VoucherToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PaymentToolStripMenuItem, Me.ReceiptToolStripMenuItem, Me.CashBookToolStripMenuItem, Me.BankBookToolStripMenuItem})
        Me.PaymentToolStripMenuItem.Name = "PaymentToolStripMenuItem"
        Me.PaymentToolStripMenuItem.Text = "Payment"
        Me.PaymentToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Bill_Pay_ToolStripMenuItem3})
        Me.Bill_Pay_ToolStripMenuItem3.Name = "Bill_Pay_ToolStripMenuItem3"
        Me.Bill_Pay_ToolStripMenuItem3.Text = "Bill Payable"
        Me.ReceiptToolStripMenuItem.Name = "ReceiptToolStripMenuItem"
        Me.ReceiptToolStripMenuItem.Text = "Receipt"
        Me.ReceiptToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BILL_R_ToolStripMenuItem3})
        Me.BILL_R_ToolStripMenuItem3.Name = "BILL_R_ToolStripMenuItem3"
        Me.BILL_R_ToolStripMenuItem3.Text = "Bill Receivable"
        Me.CashBookToolStripMenuItem.Name = "CashBookToolStripMenuItem"
        Me.CashBookToolStripMenuItem.Text = "Cash Book"
        Me.CashBookToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PaymentToolStripMenuItem1, Me.ReceiptToolStripMenuItem1})
        Me.PaymentToolStripMenuItem1.Name = "PaymentToolStripMenuItem1"
        Me.PaymentToolStripMenuItem1.Text = "Payment"
        Me.ReceiptToolStripMenuItem1.Name = "ReceiptToolStripMenuItem1"
        Me.ReceiptToolStripMenuItem1.Text = "Receipt"
        Me.BankBookToolStripMenuItem.Name = "BankBookToolStripMenuItem"
        Me.BankBookToolStripMenuItem.Text = "Bank Book"
        Me.BankBookToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PaymentToolStripMenuItem2, Me.ReceiptToolStripMenuItem2})
        Me.PaymentToolStripMenuItem2.Name = "PaymentToolStripMenuItem2"
        Me.PaymentToolStripMenuItem2.Text = "Payment"
        Me.ReceiptToolStripMenuItem2.Name = "ReceiptToolStripMenuItem2"
        Me.ReceiptToolStripMenuItem2.Text = "Receipt"
        Me.JournalToolStripMenuItem.Name = "JournalToolStripMenuItem"
        Me.JournalToolStripMenuItem.Text = "Journal"
        Me.JournalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ContraToolStripMenuItem})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Text = "Journal Voucher"
        Me.ContraToolStripMenuItem.Name = "ContraToolStripMenuItem"
        Me.ContraToolStripMenuItem.Text = "Contra"
        Me.OpeningBalanceToolStripMenuItem1.Name = "OpeningBalanceToolStripMenuItem1"
        Me.OpeningBalanceToolStripMenuItem1.Text = "Opening Balance"
        Me.OpeningStockToolStripMenuItem1.Name = "OpeningStockToolStripMenuItem1"
        Me.OpeningStockToolStripMenuItem1.Text = "Opening Stock"
        Me.TBPLBSToolStripMenuItem1.Name = "TBPLBSToolStripMenuItem1"
        Me.TBPLBSToolStripMenuItem1.Text = "TB / P&&L / BS"
        Me.ReportToolStripMenuItem.Name = "ReportToolStripMenuItem"
        Me.ReportToolStripMenuItem.Text = "Report"
        Me.ReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalesToolStripMenuItem, Me.PurchaseToolStripMenuItem, Me.StockToolStripMenuItem1, Me.StatToolStripMenuItem, Me.ProductsToolStripMenuItem1, Me.TransactionReportMenuItem, Me.ProductVsCustomerToolStripMenuItem, Me.OtherReportToolStripMenuItem})
        Me.SalesToolStripMenuItem.Name = "SalesToolStripMenuItem"
        Me.SalesToolStripMenuItem.Text = "Sales"
        Me.PurchaseToolStripMenuItem.Name = "PurchaseToolStripMenuItem"
        Me.PurchaseToolStripMenuItem.Text = "Purchase"
        Me.StockToolStripMenuItem1.Name = "StockToolStripMenuItem1"
        Me.StockToolStripMenuItem1.Text = "Stock"
        Me.StatToolStripMenuItem.Name = "StatToolStripMenuItem"
        Me.StatToolStripMenuItem.Text = "Statutory Report"
        Me.ProductsToolStripMenuItem1.Name = "ProductsToolStripMenuItem1"
        Me.ProductsToolStripMenuItem1.Text = "Products"
        Me.TransactionReportMenuItem.Name = "TransactionReportMenuItem"
        Me.TransactionReportMenuItem.Text = "Transaction Report"
        Me.ProductVsCustomerToolStripMenuItem.Name = "ProductVsCustomerToolStripMenuItem"
        Me.ProductVsCustomerToolStripMenuItem.Text = "Customer Inward and Outward"
        Me.OtherReportToolStripMenuItem.Name = "OtherReportToolStripMenuItem"
        Me.OtherReportToolStripMenuItem.Text = "Other Report"
        Me.OtherReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomersSummaryToolStripMenuItem, Me.VendorsSummaryToolStripMenuItem, Me.SalesVsReceiptToolStripMenuItem, Me.PurchaseVsPaymentToolStripMenuItem, Me.PaymentRegisterBillPayableToolStripMenuItem, Me.ReceiptRegisterBillReceivableToolStripMenuItem, Me.DealerDistributerToolStripMenuItem, Me.MouldRawMaterialReportToolStripMenuItem, Me.PendingReportToolStripMenuItem, Me.JobWorkReportToolStripMenuItem1})
        Me.CustomersSummaryToolStripMenuItem.Name = "CustomersSummaryToolStripMenuItem"
        Me.CustomersSummaryToolStripMenuItem.Text = "Customers Summary"
        Me.VendorsSummaryToolStripMenuItem.Name = "VendorsSummaryToolStripMenuItem"
        Me.VendorsSummaryToolStripMenuItem.Text = "Vendors Summary"
        Me.SalesVsReceiptToolStripMenuItem.Name = "SalesVsReceiptToolStripMenuItem"
        Me.SalesVsReceiptToolStripMenuItem.Text = "Sales Vs Receipt"
        Me.PurchaseVsPaymentToolStripMenuItem.Name = "PurchaseVsPaymentToolStripMenuItem"
        Me.PurchaseVsPaymentToolStripMenuItem.Text = "Purchase Vs Payment"
        Me.PaymentRegisterBillPayableToolStripMenuItem.Name = "PaymentRegisterBillPayableToolStripMenuItem"
        Me.PaymentRegisterBillPayableToolStripMenuItem.Text = "Payment Register | Bill Payable"
        Me.ReceiptRegisterBillReceivableToolStripMenuItem.Name = "ReceiptRegisterBillReceivableToolStripMenuItem"
        Me.ReceiptRegisterBillReceivableToolStripMenuItem.Text = "Receipt Register | Bill Receivable"
        Me.DealerDistributerToolStripMenuItem.Name = "DealerDistributerToolStripMenuItem"
        Me.DealerDistributerToolStripMenuItem.Text = "Dealer / Distributer"
        Me.DealerDistributerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalesVsPurchaseToolStripMenuItem})
        Me.SalesVsPurchaseToolStripMenuItem.Name = "SalesVsPurchaseToolStripMenuItem"
        Me.SalesVsPurchaseToolStripMenuItem.Text = "Sales Vs Purchase"
        Me.MouldRawMaterialReportToolStripMenuItem.Name = "MouldRawMaterialReportToolStripMenuItem"
        Me.MouldRawMaterialReportToolStripMenuItem.Text = "Mould / Raw Material Report"
        Me.MouldRawMaterialReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RawMaterialVsProductionMaterialToolStripMenuItem, Me.ProductionMaterialWithConsumptionToolStripMenuItem})
        Me.RawMaterialVsProductionMaterialToolStripMenuItem.Name = "RawMaterialVsProductionMaterialToolStripMenuItem"
        Me.RawMaterialVsProductionMaterialToolStripMenuItem.Text = "Raw Material Vs Production Material"
        Me.ProductionMaterialWithConsumptionToolStripMenuItem.Name = "ProductionMaterialWithConsumptionToolStripMenuItem"
        Me.ProductionMaterialWithConsumptionToolStripMenuItem.Text = "Production Material with Consumption"
        Me.PendingReportToolStripMenuItem.Name = "PendingReportToolStripMenuItem"
        Me.PendingReportToolStripMenuItem.Text = "Pending Report"
        Me.JobWorkReportToolStripMenuItem1.Name = "JobWorkReportToolStripMenuItem1"
        Me.JobWorkReportToolStripMenuItem1.Text = "Job Work Report"
        Me.JobWorkReportToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JobWorkInwardOutwardDateWiseToolStripMenuItem2, Me.SummaryInwardOutwardToolStripMenuItem, Me.ALLVCSummaryInwardOutwardToolStripMenuItem1})
        Me.JobWorkInwardOutwardDateWiseToolStripMenuItem2.Name = "JobWorkInwardOutwardDateWiseToolStripMenuItem2"
        Me.JobWorkInwardOutwardDateWiseToolStripMenuItem2.Text = "Inward / Outward Date Wise"
        Me.SummaryInwardOutwardToolStripMenuItem.Name = "SummaryInwardOutwardToolStripMenuItem"
        Me.SummaryInwardOutwardToolStripMenuItem.Text = "Summary Inward / Outward"
        Me.ALLVCSummaryInwardOutwardToolStripMenuItem1.Name = "ALLVCSummaryInwardOutwardToolStripMenuItem1"
        Me.ALLVCSummaryInwardOutwardToolStripMenuItem1.Text = "All V/C Summary Inward / Outward"
        Me.Manufacturer_MenuItem.Name = "Manufacturer_MenuItem"
        Me.Manufacturer_MenuItem.Text = "Manufacturer"
        Me.Manufacturer_MenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripCreate, Me.AutomaticConversionToolStripMenuItem, Me.DirectConversionToolStripMenuItem, Me.ProcessMachiningToolStripMenuItem, Me.ProcessVendorToolStripMenuItem})
        Me.ToolStripCreate.Name = "ToolStripCreate"
        Me.ToolStripCreate.Text = "Create"
        Me.ToolStripCreate.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MachineToolStripMenuItem, Me.EmployeeToolStripMenuItem, Me.NormsToolStripMenuItem})
        Me.MachineToolStripMenuItem.Name = "MachineToolStripMenuItem"
        Me.MachineToolStripMenuItem.Text = "Machine"
        Me.EmployeeToolStripMenuItem.Name = "EmployeeToolStripMenuItem"
        Me.EmployeeToolStripMenuItem.Text = "Employee"
        Me.NormsToolStripMenuItem.Name = "NormsToolStripMenuItem"
        Me.NormsToolStripMenuItem.Text = "Material Norms"
        Me.AutomaticConversionToolStripMenuItem.Name = "AutomaticConversionToolStripMenuItem"
        Me.AutomaticConversionToolStripMenuItem.Text = "Norms Conversion"
        Me.DirectConversionToolStripMenuItem.Name = "DirectConversionToolStripMenuItem"
        Me.DirectConversionToolStripMenuItem.Text = "Direct Conversion"
        Me.ProcessMachiningToolStripMenuItem.Name = "ProcessMachiningToolStripMenuItem"
        Me.ProcessMachiningToolStripMenuItem.Text = "Process Machining"
        Me.ProcessVendorToolStripMenuItem.Name = "ProcessVendorToolStripMenuItem"
        Me.ProcessVendorToolStripMenuItem.Text = "Process Vendor"
        Me.ProcessVendorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OutwardToolStripMenuItem, Me.InwardToolStripMenuItem1})
        Me.OutwardToolStripMenuItem.Name = "OutwardToolStripMenuItem"
        Me.OutwardToolStripMenuItem.Text = "Outward"
        Me.InwardToolStripMenuItem1.Name = "InwardToolStripMenuItem1"
        Me.InwardToolStripMenuItem1.Text = "Inward"
        Me.SettingToolStripMenuItem.Name = "SettingToolStripMenuItem"
        Me.SettingToolStripMenuItem.Text = "Setting"
        Me.SettingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClientInformationToolStripMenuItem, Me.ManipulateTransactionToolStripMenuItem, Me.LicenceInformationToolStripMenuItem, Me.LOGINToolStripMenuItem, Me.LoginSettingToolStripMenuItem, Me.BackupRestoreOtherToolStripMenuItem})
        Me.ClientInformationToolStripMenuItem.Name = "ClientInformationToolStripMenuItem"
        Me.ClientInformationToolStripMenuItem.Text = "Client Information"
        Me.ManipulateTransactionToolStripMenuItem.Name = "ManipulateTransactionToolStripMenuItem"
        Me.ManipulateTransactionToolStripMenuItem.Text = "Transaction - New Applications"
        Me.LicenceInformationToolStripMenuItem.Name = "LicenceInformationToolStripMenuItem"
        Me.LicenceInformationToolStripMenuItem.Text = "Licence Information"
        Me.LOGINToolStripMenuItem.Name = "LOGINToolStripMenuItem"
        Me.LOGINToolStripMenuItem.Text = "Login"
        Me.LoginSettingToolStripMenuItem.Name = "LoginSettingToolStripMenuItem"
        Me.LoginSettingToolStripMenuItem.Text = "Login Setting"
        Me.BackupRestoreOtherToolStripMenuItem.Name = "BackupRestoreOtherToolStripMenuItem"
        Me.BackupRestoreOtherToolStripMenuItem.Text = "Backup / Restore / Other"
        Me.DashboardMenuItem3.Name = "DashboardMenuItem3"
        Me.DashboardMenuItem3.Text = "Dashboard"
        Me.Controls.Add(Me.ColorPanel)
        Me.ColorPanel.Name = "ColorPanel"
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.Controls.Add(Me.MenuStrip)
        Me.MenuStrip.Name = "MenuStrip"
        Me.ColorPanel.Controls.Add(Me.PictureBox1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.ColorPanel.Controls.Add(Me.CompanyName_LB)
        Me.CompanyName_LB.Name = "CompanyName_LB"
        Me.ColorPanel.Controls.Add(Me.AddressLine_LB)
        Me.AddressLine_LB.Name = "AddressLine_LB"
        Me.ColorPanel.Controls.Add(Me.Scroll_Text)
        Me.Scroll_Text.Name = "Scroll_Text"
        Me.ColorPanel.Controls.Add(Me.GoTo_Button)
        Me.GoTo_Button.Name = "GoTo_Button"
        Me.ColorPanel.Controls.Add(Me.ShowLicence_LB)
        Me.ShowLicence_LB.Name = "ShowLicence_LB"
        Me.ColorPanel.Controls.Add(Me.Goto_ListBox)
        Me.Goto_ListBox.Name = "Goto_ListBox"
        Me.ColorPanel.Controls.Add(Me.LoginPanel1)
        Me.LoginPanel1.Name = "LoginPanel1"
        Me.LoginPanel1.Location = New System.Drawing.Point(10, 220)
        Me.LoginPanel1.Size = New System.Drawing.Size(330, 420)
        Me.ColorPanel.Controls.Add(Me.PC_Panel1)
        Me.PC_Panel1.Name = "PC_Panel1"
        Me.PC_Panel1.Location = New System.Drawing.Point(350, 220)
        Me.PC_Panel1.Size = New System.Drawing.Size(330, 420)
        Me.ColorPanel.Controls.Add(Me.ServerSettingPanel)
        Me.ServerSettingPanel.Name = "ServerSettingPanel"
        Me.ServerSettingPanel.Location = New System.Drawing.Point(690, 10)
        Me.ServerSettingPanel.Size = New System.Drawing.Size(340, 700)
        Me.ServerSettingPanel.Visible = False
        Me.ColorPanel.Controls.Add(Me.Connect_GroupBox1)
        Me.Connect_GroupBox1.Name = "Connect_GroupBox1"
        Me.Connect_GroupBox1.Location = New System.Drawing.Point(690, 10)
        Me.Connect_GroupBox1.Size = New System.Drawing.Size(340, 420)
        Me.Connect_GroupBox1.Text = "SQL Server Connection"
        Me.Connect_GroupBox1.Visible = False
        Me.ColorPanel.Controls.Add(Me.Menu_Color_GroupBox)
        Me.Menu_Color_GroupBox.Name = "Menu_Color_GroupBox"
        Me.Menu_Color_GroupBox.Location = New System.Drawing.Point(350, 10)
        Me.Menu_Color_GroupBox.Size = New System.Drawing.Size(760, 400)
        Me.Menu_Color_GroupBox.Text = "Menu Color"
        Me.Menu_Color_GroupBox.Visible = False
        Me.ColorPanel.Controls.Add(Me.GroupBox_Error)
        Me.GroupBox_Error.Name = "GroupBox_Error"
        Me.GroupBox_Error.Location = New System.Drawing.Point(10, 650)
        Me.GroupBox_Error.Size = New System.Drawing.Size(500, 60)
        Me.GroupBox_Error.Text = "Error"
        Me.GroupBox_Error.Visible = False
        Me.ColorPanel.Controls.Add(Me.Temp_DTP)
        Me.Temp_DTP.Name = "Temp_DTP"
        Me.ColorPanel.Controls.Add(Me.BackEnd_Version_DG)
        Me.BackEnd_Version_DG.Name = "BackEnd_Version_DG"
        Me.ColorPanel.Controls.Add(Me.HSN_DataGridViewPP)
        Me.HSN_DataGridViewPP.Name = "HSN_DataGridViewPP"
        Me.LoginPanel1.Controls.Add(Me.Label17)
        Me.Label17.Name = "Label17"
        Me.Label17.Location = New System.Drawing.Point(10, 20)
        Me.Label17.Size = New System.Drawing.Size(150, 24)
        Me.Label17.Text = "User"
        Me.LoginPanel1.Controls.Add(Me.LoginPersonName)
        Me.LoginPersonName.Name = "LoginPersonName"
        Me.LoginPersonName.Location = New System.Drawing.Point(170, 20)
        Me.LoginPersonName.Size = New System.Drawing.Size(150, 24)
        Me.LoginPersonName.Text = ""
        Me.LoginPanel1.Controls.Add(Me.Label14)
        Me.Label14.Name = "Label14"
        Me.Label14.Location = New System.Drawing.Point(10, 48)
        Me.Label14.Size = New System.Drawing.Size(150, 24)
        Me.Label14.Text = "Category"
        Me.LoginPanel1.Controls.Add(Me.CategoryLB)
        Me.CategoryLB.Name = "CategoryLB"
        Me.CategoryLB.Location = New System.Drawing.Point(170, 48)
        Me.CategoryLB.Size = New System.Drawing.Size(150, 24)
        Me.CategoryLB.Text = ""
        Me.LoginPanel1.Controls.Add(Me.Label41)
        Me.Label41.Name = "Label41"
        Me.Label41.Location = New System.Drawing.Point(10, 76)
        Me.Label41.Size = New System.Drawing.Size(150, 24)
        Me.Label41.Text = "Login Time"
        Me.LoginPanel1.Controls.Add(Me.LoginTime)
        Me.LoginTime.Name = "LoginTime"
        Me.LoginTime.Location = New System.Drawing.Point(170, 76)
        Me.LoginTime.Size = New System.Drawing.Size(150, 24)
        Me.LoginTime.Text = ""
        Me.LoginPanel1.Controls.Add(Me.Label12)
        Me.Label12.Name = "Label12"
        Me.Label12.Location = New System.Drawing.Point(10, 104)
        Me.Label12.Size = New System.Drawing.Size(150, 24)
        Me.Label12.Text = "Database"
        Me.LoginPanel1.Controls.Add(Me.DB_Label)
        Me.DB_Label.Name = "DB_Label"
        Me.DB_Label.Location = New System.Drawing.Point(170, 104)
        Me.DB_Label.Size = New System.Drawing.Size(150, 24)
        Me.DB_Label.Text = ""
        Me.LoginPanel1.Controls.Add(Me.Label13)
        Me.Label13.Name = "Label13"
        Me.Label13.Location = New System.Drawing.Point(10, 132)
        Me.Label13.Size = New System.Drawing.Size(150, 24)
        Me.Label13.Text = "Location"
        Me.LoginPanel1.Controls.Add(Me.Location_LB)
        Me.Location_LB.Name = "Location_LB"
        Me.Location_LB.Location = New System.Drawing.Point(170, 132)
        Me.Location_LB.Size = New System.Drawing.Size(150, 24)
        Me.Location_LB.Text = ""
        Me.LoginPanel1.Controls.Add(Me.Label22)
        Me.Label22.Name = "Label22"
        Me.Label22.Location = New System.Drawing.Point(10, 160)
        Me.Label22.Size = New System.Drawing.Size(150, 24)
        Me.Label22.Text = "System No"
        Me.LoginPanel1.Controls.Add(Me.SystemNo)
        Me.SystemNo.Name = "SystemNo"
        Me.SystemNo.Location = New System.Drawing.Point(170, 160)
        Me.SystemNo.Size = New System.Drawing.Size(150, 24)
        Me.SystemNo.Text = ""
        Me.LoginPanel1.Controls.Add(Me.Label28)
        Me.Label28.Name = "Label28"
        Me.Label28.Location = New System.Drawing.Point(10, 188)
        Me.Label28.Size = New System.Drawing.Size(150, 24)
        Me.Label28.Text = "Server"
        Me.LoginPanel1.Controls.Add(Me.Server_Label)
        Me.Server_Label.Name = "Server_Label"
        Me.Server_Label.Location = New System.Drawing.Point(170, 188)
        Me.Server_Label.Size = New System.Drawing.Size(150, 24)
        Me.Server_Label.Text = ""
        Me.LoginPanel1.Controls.Add(Me.AddUserButton1)
        Me.AddUserButton1.Name = "AddUserButton1"
        Me.AddUserButton1.Location = New System.Drawing.Point(10, 216)
        Me.AddUserButton1.Size = New System.Drawing.Size(150, 24)
        Me.AddUserButton1.Text = "Add User"
        Me.LoginPanel1.Controls.Add(Me.Show_ServerSetup_Btn)
        Me.Show_ServerSetup_Btn.Name = "Show_ServerSetup_Btn"
        Me.Show_ServerSetup_Btn.Location = New System.Drawing.Point(170, 216)
        Me.Show_ServerSetup_Btn.Size = New System.Drawing.Size(150, 24)
        Me.Show_ServerSetup_Btn.Text = "Server Setup"
        Me.LoginPanel1.Controls.Add(Me.FullScreen_Cbx)
        Me.FullScreen_Cbx.Name = "FullScreen_Cbx"
        Me.FullScreen_Cbx.Location = New System.Drawing.Point(10, 244)
        Me.FullScreen_Cbx.Size = New System.Drawing.Size(150, 24)
        Me.FullScreen_Cbx.Text = "Full Screen"
        Me.LoginPanel1.Controls.Add(Me.Button1)
        Me.Button1.Name = "Button1"
        Me.Button1.Location = New System.Drawing.Point(170, 244)
        Me.Button1.Size = New System.Drawing.Size(150, 24)
        Me.Button1.Text = "Job Creation"
        Me.LoginPanel1.Controls.Add(Me.FY_GroupBox1)
        Me.FY_GroupBox1.Name = "FY_GroupBox1"
        Me.FY_GroupBox1.Location = New System.Drawing.Point(5, 330)
        Me.FY_GroupBox1.Size = New System.Drawing.Size(310, 80)
        Me.FY_GroupBox1.Text = "Financial Year"
        Me.FY_GroupBox1.Controls.Add(Me.De_OT_FinancialYear)
        Me.De_OT_FinancialYear.Name = "De_OT_FinancialYear"
        Me.De_OT_FinancialYear.Location = New System.Drawing.Point(10, 20)
        Me.De_OT_FinancialYear.Size = New System.Drawing.Size(150, 24)
        Me.De_OT_FinancialYear.Text = ""
        Me.FY_GroupBox1.Controls.Add(Me.ChangeFYButton)
        Me.ChangeFYButton.Name = "ChangeFYButton"
        Me.ChangeFYButton.Location = New System.Drawing.Point(170, 20)
        Me.ChangeFYButton.Size = New System.Drawing.Size(150, 24)
        Me.ChangeFYButton.Text = "Change FY"
        Me.FY_GroupBox1.Controls.Add(Me.cLOSE_fy_gROUP_Label)
        Me.cLOSE_fy_gROUP_Label.Name = "cLOSE_fy_gROUP_Label"
        Me.cLOSE_fy_gROUP_Label.Location = New System.Drawing.Point(10, 48)
        Me.cLOSE_fy_gROUP_Label.Size = New System.Drawing.Size(150, 24)
        Me.cLOSE_fy_gROUP_Label.Text = "X"
        Me.PC_Panel1.Controls.Add(Me.Label19)
        Me.Label19.Name = "Label19"
        Me.Label19.Location = New System.Drawing.Point(10, 20)
        Me.Label19.Size = New System.Drawing.Size(150, 24)
        Me.Label19.Text = "Licence No"
        Me.PC_Panel1.Controls.Add(Me.LicenseNo)
        Me.LicenseNo.Name = "LicenseNo"
        Me.LicenseNo.Location = New System.Drawing.Point(170, 20)
        Me.LicenseNo.Size = New System.Drawing.Size(150, 24)
        Me.LicenseNo.Text = ""
        Me.PC_Panel1.Controls.Add(Me.Label20)
        Me.Label20.Name = "Label20"
        Me.Label20.Location = New System.Drawing.Point(10, 48)
        Me.Label20.Size = New System.Drawing.Size(150, 24)
        Me.Label20.Text = "Client ID"
        Me.PC_Panel1.Controls.Add(Me.ClientID1)
        Me.ClientID1.Name = "ClientID1"
        Me.ClientID1.Location = New System.Drawing.Point(170, 48)
        Me.ClientID1.Size = New System.Drawing.Size(150, 24)
        Me.ClientID1.Text = ""
        Me.PC_Panel1.Controls.Add(Me.Label21)
        Me.Label21.Name = "Label21"
        Me.Label21.Location = New System.Drawing.Point(10, 76)
        Me.Label21.Size = New System.Drawing.Size(150, 24)
        Me.Label21.Text = "Renewal"
        Me.PC_Panel1.Controls.Add(Me.RenewalTB)
        Me.RenewalTB.Name = "RenewalTB"
        Me.RenewalTB.Location = New System.Drawing.Point(170, 76)
        Me.RenewalTB.Size = New System.Drawing.Size(150, 24)
        Me.RenewalTB.Text = ""
        Me.PC_Panel1.Controls.Add(Me.Label23)
        Me.Label23.Name = "Label23"
        Me.Label23.Location = New System.Drawing.Point(10, 104)
        Me.Label23.Size = New System.Drawing.Size(150, 24)
        Me.Label23.Text = "Renewal Licence"
        Me.PC_Panel1.Controls.Add(Me.Renewal_LicenceNo_LB)
        Me.Renewal_LicenceNo_LB.Name = "Renewal_LicenceNo_LB"
        Me.Renewal_LicenceNo_LB.Location = New System.Drawing.Point(170, 104)
        Me.Renewal_LicenceNo_LB.Size = New System.Drawing.Size(150, 24)
        Me.Renewal_LicenceNo_LB.Text = ""
        Me.PC_Panel1.Controls.Add(Me.Label24)
        Me.Label24.Name = "Label24"
        Me.Label24.Location = New System.Drawing.Point(10, 132)
        Me.Label24.Size = New System.Drawing.Size(150, 24)
        Me.Label24.Text = "Local IP"
        Me.PC_Panel1.Controls.Add(Me.LocaL_IPAddress_LB)
        Me.LocaL_IPAddress_LB.Name = "LocaL_IPAddress_LB"
        Me.LocaL_IPAddress_LB.Location = New System.Drawing.Point(170, 132)
        Me.LocaL_IPAddress_LB.Size = New System.Drawing.Size(150, 24)
        Me.LocaL_IPAddress_LB.Text = ""
        Me.PC_Panel1.Controls.Add(Me.Label25)
        Me.Label25.Name = "Label25"
        Me.Label25.Location = New System.Drawing.Point(10, 160)
        Me.Label25.Size = New System.Drawing.Size(150, 24)
        Me.Label25.Text = "Package"
        Me.PC_Panel1.Controls.Add(Me.PackageName_LB)
        Me.PackageName_LB.Name = "PackageName_LB"
        Me.PackageName_LB.Location = New System.Drawing.Point(170, 160)
        Me.PackageName_LB.Size = New System.Drawing.Size(150, 24)
        Me.PackageName_LB.Text = ""
        Me.PC_Panel1.Controls.Add(Me.Label18)
        Me.Label18.Name = "Label18"
        Me.Label18.Location = New System.Drawing.Point(10, 188)
        Me.Label18.Size = New System.Drawing.Size(150, 24)
        Me.Label18.Text = "Valid Till"
        Me.PC_Panel1.Controls.Add(Me.EndDateCuttoff)
        Me.EndDateCuttoff.Name = "EndDateCuttoff"
        Me.EndDateCuttoff.Location = New System.Drawing.Point(170, 188)
        Me.EndDateCuttoff.Size = New System.Drawing.Size(150, 24)
        Me.EndDateCuttoff.Text = ""
        Me.PC_Panel1.Controls.Add(Me.currentCutoff)
        Me.currentCutoff.Name = "currentCutoff"
        Me.currentCutoff.Location = New System.Drawing.Point(10, 216)
        Me.currentCutoff.Size = New System.Drawing.Size(150, 24)
        Me.currentCutoff.Text = ""
        Me.PC_Panel1.Controls.Add(Me.DateCutoff)
        Me.DateCutoff.Name = "DateCutoff"
        Me.DateCutoff.Location = New System.Drawing.Point(170, 216)
        Me.DateCutoff.Size = New System.Drawing.Size(150, 24)
        Me.DateCutoff.Text = ""
        Me.PC_Panel1.Controls.Add(Me.DirAll)
        Me.DirAll.Name = "DirAll"
        Me.DirAll.Location = New System.Drawing.Point(10, 244)
        Me.DirAll.Size = New System.Drawing.Size(150, 24)
        Me.DirAll.Text = ""
        Me.PC_Panel1.Controls.Add(Me.Server_Dated_LB)
        Me.Server_Dated_LB.Name = "Server_Dated_LB"
        Me.Server_Dated_LB.Location = New System.Drawing.Point(10, 328)
        Me.Server_Dated_LB.Size = New System.Drawing.Size(310, 24)
        Me.Server_Dated_LB.Text = ""
        Me.PC_Panel1.Controls.Add(Me.New_Update_Label)
        Me.New_Update_Label.Name = "New_Update_Label"
        Me.New_Update_Label.Location = New System.Drawing.Point(10, 272)
        Me.New_Update_Label.Size = New System.Drawing.Size(150, 24)
        Me.New_Update_Label.Text = "Check Update"
        Me.PC_Panel1.Controls.Add(Me.LicenceInfo_Btn)
        Me.LicenceInfo_Btn.Name = "LicenceInfo_Btn"
        Me.LicenceInfo_Btn.Location = New System.Drawing.Point(170, 272)
        Me.LicenceInfo_Btn.Size = New System.Drawing.Size(150, 24)
        Me.LicenceInfo_Btn.Text = "Licence Info"
        Me.PC_Panel1.Controls.Add(Me.Show_Details)
        Me.Show_Details.Name = "Show_Details"
        Me.Show_Details.Location = New System.Drawing.Point(10, 300)
        Me.Show_Details.Size = New System.Drawing.Size(150, 24)
        Me.Show_Details.Text = "Details"
        Me.PC_Panel1.Controls.Add(Me.PictureBox2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Location = New System.Drawing.Point(170, 300)
        Me.PictureBox2.Size = New System.Drawing.Size(150, 24)
        Me.ServerSettingPanel.Controls.Add(Me.Label11)
        Me.Label11.Name = "Label11"
        Me.Label11.Location = New System.Drawing.Point(10, 20)
        Me.Label11.Size = New System.Drawing.Size(150, 24)
        Me.Label11.Text = "MySQL Server Setting"
        Me.ServerSettingPanel.Controls.Add(Me.Label29)
        Me.Label29.Name = "Label29"
        Me.Label29.Location = New System.Drawing.Point(170, 20)
        Me.Label29.Size = New System.Drawing.Size(150, 24)
        Me.Label29.Text = ""
        Me.ServerSettingPanel.Controls.Add(Me.Label2)
        Me.Label2.Name = "Label2"
        Me.Label2.Location = New System.Drawing.Point(10, 48)
        Me.Label2.Size = New System.Drawing.Size(150, 24)
        Me.Label2.Text = "Host"
        Me.ServerSettingPanel.Controls.Add(Me._host_TB)
        Me._host_TB.Name = "_host_TB"
        Me._host_TB.Location = New System.Drawing.Point(170, 48)
        Me._host_TB.Size = New System.Drawing.Size(150, 24)
        Me._host_TB.Text = ""
        Me.ServerSettingPanel.Controls.Add(Me.Label7)
        Me.Label7.Name = "Label7"
        Me.Label7.Location = New System.Drawing.Point(10, 76)
        Me.Label7.Size = New System.Drawing.Size(150, 24)
        Me.Label7.Text = "User"
        Me.ServerSettingPanel.Controls.Add(Me._user_TB)
        Me._user_TB.Name = "_user_TB"
        Me._user_TB.Location = New System.Drawing.Point(170, 76)
        Me._user_TB.Size = New System.Drawing.Size(150, 24)
        Me._user_TB.Text = ""
        Me.ServerSettingPanel.Controls.Add(Me.Label9)
        Me.Label9.Name = "Label9"
        Me.Label9.Location = New System.Drawing.Point(10, 104)
        Me.Label9.Size = New System.Drawing.Size(150, 24)
        Me.Label9.Text = "Password"
        Me.ServerSettingPanel.Controls.Add(Me._pass_TB)
        Me._pass_TB.Name = "_pass_TB"
        Me._pass_TB.Location = New System.Drawing.Point(170, 104)
        Me._pass_TB.Size = New System.Drawing.Size(150, 24)
        Me._pass_TB.Text = ""
        Me.ServerSettingPanel.Controls.Add(Me.Label10)
        Me.Label10.Name = "Label10"
        Me.Label10.Location = New System.Drawing.Point(10, 132)
        Me.Label10.Size = New System.Drawing.Size(150, 24)
        Me.Label10.Text = "Port"
        Me.ServerSettingPanel.Controls.Add(Me._port1_TB)
        Me._port1_TB.Name = "_port1_TB"
        Me._port1_TB.Location = New System.Drawing.Point(170, 132)
        Me._port1_TB.Size = New System.Drawing.Size(150, 24)
        Me._port1_TB.Text = ""
        Me.ServerSettingPanel.Controls.Add(Me.Label8)
        Me.Label8.Name = "Label8"
        Me.Label8.Location = New System.Drawing.Point(10, 160)
        Me.Label8.Size = New System.Drawing.Size(150, 24)
        Me.Label8.Text = "Client ID"
        Me.ServerSettingPanel.Controls.Add(Me._ClientID)
        Me._ClientID.Name = "_ClientID"
        Me._ClientID.Location = New System.Drawing.Point(170, 160)
        Me._ClientID.Size = New System.Drawing.Size(150, 24)
        Me._ClientID.Text = ""
        Me.ServerSettingPanel.Controls.Add(Me.Label26)
        Me.Label26.Name = "Label26"
        Me.Label26.Location = New System.Drawing.Point(10, 188)
        Me.Label26.Size = New System.Drawing.Size(150, 24)
        Me.Label26.Text = "Company ID"
        Me.ServerSettingPanel.Controls.Add(Me._CompanyID)
        Me._CompanyID.Name = "_CompanyID"
        Me._CompanyID.Location = New System.Drawing.Point(170, 188)
        Me._CompanyID.Size = New System.Drawing.Size(150, 24)
        Me._CompanyID.Text = ""
        Me.ServerSettingPanel.Controls.Add(Me.Online_Label)
        Me.Online_Label.Name = "Online_Label"
        Me.Online_Label.Location = New System.Drawing.Point(10, 216)
        Me.Online_Label.Size = New System.Drawing.Size(150, 24)
        Me.Online_Label.Text = "Online Database"
        Me.ServerSettingPanel.Controls.Add(Me._Online_DB_TB)
        Me._Online_DB_TB.Name = "_Online_DB_TB"
        Me._Online_DB_TB.Location = New System.Drawing.Point(170, 216)
        Me._Online_DB_TB.Size = New System.Drawing.Size(150, 24)
        Me._Online_DB_TB.Text = ""
        Me.ServerSettingPanel.Controls.Add(Me.OnLIneCheckBox)
        Me.OnLIneCheckBox.Name = "OnLIneCheckBox"
        Me.OnLIneCheckBox.Location = New System.Drawing.Point(10, 244)
        Me.OnLIneCheckBox.Size = New System.Drawing.Size(150, 24)
        Me.OnLIneCheckBox.Text = "Online"
        Me.ServerSettingPanel.Controls.Add(Me.ShowPwdTExt_CheckBox1)
        Me.ShowPwdTExt_CheckBox1.Name = "ShowPwdTExt_CheckBox1"
        Me.ShowPwdTExt_CheckBox1.Location = New System.Drawing.Point(170, 244)
        Me.ShowPwdTExt_CheckBox1.Size = New System.Drawing.Size(150, 24)
        Me.ShowPwdTExt_CheckBox1.Text = "Show Password"
        Me.ServerSettingPanel.Controls.Add(Me.Label1)
        Me.Label1.Name = "Label1"
        Me.Label1.Location = New System.Drawing.Point(10, 272)
        Me.Label1.Size = New System.Drawing.Size(150, 24)
        Me.Label1.Text = "DB No"
        Me.ServerSettingPanel.Controls.Add(Me.DB_No_TB)
        Me.DB_No_TB.Name = "DB_No_TB"
        Me.DB_No_TB.Location = New System.Drawing.Point(170, 272)
        Me.DB_No_TB.Size = New System.Drawing.Size(150, 24)
        Me.DB_No_TB.Text = ""
        Me.ServerSettingPanel.Controls.Add(Me.Label31)
        Me.Label31.Name = "Label31"
        Me.Label31.Location = New System.Drawing.Point(10, 300)
        Me.Label31.Size = New System.Drawing.Size(150, 24)
        Me.Label31.Text = "Local IP"
        Me.ServerSettingPanel.Controls.Add(Me._LocalIP)
        Me._LocalIP.Name = "_LocalIP"
        Me._LocalIP.Location = New System.Drawing.Point(170, 300)
        Me._LocalIP.Size = New System.Drawing.Size(150, 24)
        Me._LocalIP.Text = ""
        Me.ServerSettingPanel.Controls.Add(Me.Label30)
        Me.Label30.Name = "Label30"
        Me.Label30.Location = New System.Drawing.Point(10, 328)
        Me.Label30.Size = New System.Drawing.Size(150, 24)
        Me.Label30.Text = "PC Name"
        Me.ServerSettingPanel.Controls.Add(Me._PC_Name)
        Me._PC_Name.Name = "_PC_Name"
        Me._PC_Name.Location = New System.Drawing.Point(170, 328)
        Me._PC_Name.Size = New System.Drawing.Size(150, 24)
        Me._PC_Name.Text = ""
        Me.ServerSettingPanel.Controls.Add(Me.CheckConnection_Button)
        Me.CheckConnection_Button.Name = "CheckConnection_Button"
        Me.CheckConnection_Button.Location = New System.Drawing.Point(10, 356)
        Me.CheckConnection_Button.Size = New System.Drawing.Size(150, 24)
        Me.CheckConnection_Button.Text = "Check Connection"
        Me.ServerSettingPanel.Controls.Add(Me.Save_Host_Button1)
        Me.Save_Host_Button1.Name = "Save_Host_Button1"
        Me.Save_Host_Button1.Location = New System.Drawing.Point(170, 356)
        Me.Save_Host_Button1.Size = New System.Drawing.Size(150, 24)
        Me.Save_Host_Button1.Text = "Save"
        Me.ServerSettingPanel.Controls.Add(Me.MysqlButton)
        Me.MysqlButton.Name = "MysqlButton"
        Me.MysqlButton.Location = New System.Drawing.Point(10, 384)
        Me.MysqlButton.Size = New System.Drawing.Size(150, 24)
        Me.MysqlButton.Text = "MySQL"
        Me.ServerSettingPanel.Controls.Add(Me.SqlButton)
        Me.SqlButton.Name = "SqlButton"
        Me.SqlButton.Location = New System.Drawing.Point(170, 384)
        Me.SqlButton.Size = New System.Drawing.Size(150, 24)
        Me.SqlButton.Text = "SQL Server"
        Me.ServerSettingPanel.Controls.Add(Me.Button3)
        Me.Button3.Name = "Button3"
        Me.Button3.Location = New System.Drawing.Point(10, 412)
        Me.Button3.Size = New System.Drawing.Size(150, 24)
        Me.Button3.Text = "Create / Update Tables"
        Me.ServerSettingPanel.Controls.Add(Me.Button4)
        Me.Button4.Name = "Button4"
        Me.Button4.Location = New System.Drawing.Point(170, 412)
        Me.Button4.Size = New System.Drawing.Size(150, 24)
        Me.Button4.Text = "Server Master"
        Me.ServerSettingPanel.Controls.Add(Me.Button2)
        Me.Button2.Name = "Button2"
        Me.Button2.Location = New System.Drawing.Point(10, 440)
        Me.Button2.Size = New System.Drawing.Size(150, 24)
        Me.Button2.Text = "All View"
        Me.ServerSettingPanel.Controls.Add(Me.FTP_Check_Btn)
        Me.FTP_Check_Btn.Name = "FTP_Check_Btn"
        Me.FTP_Check_Btn.Location = New System.Drawing.Point(170, 440)
        Me.FTP_Check_Btn.Size = New System.Drawing.Size(150, 24)
        Me.FTP_Check_Btn.Text = "FTP Check"
        Me.ServerSettingPanel.Controls.Add(Me.File_Up_Btn)
        Me.File_Up_Btn.Name = "File_Up_Btn"
        Me.File_Up_Btn.Location = New System.Drawing.Point(10, 468)
        Me.File_Up_Btn.Size = New System.Drawing.Size(150, 24)
        Me.File_Up_Btn.Text = "Upload File"
        Me.ServerSettingPanel.Controls.Add(Me.downloadfile_btn)
        Me.downloadfile_btn.Name = "downloadfile_btn"
        Me.downloadfile_btn.Location = New System.Drawing.Point(170, 468)
        Me.downloadfile_btn.Size = New System.Drawing.Size(150, 24)
        Me.downloadfile_btn.Text = "Download File"
        Me.ServerSettingPanel.Controls.Add(Me.ErrorTextbox)
        Me.ErrorTextbox.Name = "ErrorTextbox"
        Me.ErrorTextbox.Location = New System.Drawing.Point(10, 496)
        Me.ErrorTextbox.Size = New System.Drawing.Size(150, 24)
        Me.ErrorTextbox.Text = ""
        Me.ServerSettingPanel.Controls.Add(Me.Out_TextBox)
        Me.Out_TextBox.Name = "Out_TextBox"
        Me.Out_TextBox.Location = New System.Drawing.Point(170, 496)
        Me.Out_TextBox.Size = New System.Drawing.Size(150, 24)
        Me.Out_TextBox.Text = ""
        Me.Connect_GroupBox1.Controls.Add(Me.CloseLabel)
        Me.CloseLabel.Name = "CloseLabel"
        Me.CloseLabel.Location = New System.Drawing.Point(10, 132)
        Me.CloseLabel.Size = New System.Drawing.Size(150, 24)
        Me.CloseLabel.Text = "X"
        Me.Connect_GroupBox1.Controls.Add(Me.Label3)
        Me.Label3.Name = "Label3"
        Me.Label3.Location = New System.Drawing.Point(10, 20)
        Me.Label3.Size = New System.Drawing.Size(150, 24)
        Me.Label3.Text = "Host"
        Me.Connect_GroupBox1.Controls.Add(Me.Host_CB)
        Me.Host_CB.Name = "Host_CB"
        Me.Host_CB.Location = New System.Drawing.Point(170, 20)
        Me.Host_CB.Size = New System.Drawing.Size(150, 24)
        Me.Host_CB.Text = ""
        Me.Connect_GroupBox1.Controls.Add(Me.Label4)
        Me.Label4.Name = "Label4"
        Me.Label4.Location = New System.Drawing.Point(10, 48)
        Me.Label4.Size = New System.Drawing.Size(150, 24)
        Me.Label4.Text = "Database"
        Me.Connect_GroupBox1.Controls.Add(Me.Database_CB)
        Me.Database_CB.Name = "Database_CB"
        Me.Database_CB.Location = New System.Drawing.Point(170, 48)
        Me.Database_CB.Size = New System.Drawing.Size(150, 24)
        Me.Database_CB.Text = ""
        Me.Connect_GroupBox1.Controls.Add(Me.Label5)
        Me.Label5.Name = "Label5"
        Me.Label5.Location = New System.Drawing.Point(10, 76)
        Me.Label5.Size = New System.Drawing.Size(150, 24)
        Me.Label5.Text = "User"
        Me.Connect_GroupBox1.Controls.Add(Me.User_CB)
        Me.User_CB.Name = "User_CB"
        Me.User_CB.Location = New System.Drawing.Point(170, 76)
        Me.User_CB.Size = New System.Drawing.Size(150, 24)
        Me.User_CB.Text = ""
        Me.Connect_GroupBox1.Controls.Add(Me.Label6)
        Me.Label6.Name = "Label6"
        Me.Label6.Location = New System.Drawing.Point(10, 104)
        Me.Label6.Size = New System.Drawing.Size(150, 24)
        Me.Label6.Text = "Password"
        Me.Connect_GroupBox1.Controls.Add(Me.Password_TB)
        Me.Password_TB.Name = "Password_TB"
        Me.Password_TB.Location = New System.Drawing.Point(170, 104)
        Me.Password_TB.Size = New System.Drawing.Size(150, 24)
        Me.Password_TB.Text = ""
        Me.Connect_GroupBox1.Controls.Add(Me.CheckBox1)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Location = New System.Drawing.Point(170, 132)
        Me.CheckBox1.Size = New System.Drawing.Size(150, 24)
        Me.CheckBox1.Text = "Show Password"
        Me.Connect_GroupBox1.Controls.Add(Me.Label15)
        Me.Label15.Name = "Label15"
        Me.Label15.Location = New System.Drawing.Point(10, 160)
        Me.Label15.Size = New System.Drawing.Size(150, 24)
        Me.Label15.Text = "Port"
        Me.Connect_GroupBox1.Controls.Add(Me.Port_TB)
        Me.Port_TB.Name = "Port_TB"
        Me.Port_TB.Location = New System.Drawing.Point(170, 160)
        Me.Port_TB.Size = New System.Drawing.Size(150, 24)
        Me.Port_TB.Text = ""
        Me.Connect_GroupBox1.Controls.Add(Me.Label16)
        Me.Label16.Name = "Label16"
        Me.Label16.Location = New System.Drawing.Point(10, 188)
        Me.Label16.Size = New System.Drawing.Size(150, 24)
        Me.Label16.Text = "Client ID"
        Me.Connect_GroupBox1.Controls.Add(Me._ClientIDMssql)
        Me._ClientIDMssql.Name = "_ClientIDMssql"
        Me._ClientIDMssql.Location = New System.Drawing.Point(170, 188)
        Me._ClientIDMssql.Size = New System.Drawing.Size(150, 24)
        Me._ClientIDMssql.Text = ""
        Me.Connect_GroupBox1.Controls.Add(Me.Label27)
        Me.Label27.Name = "Label27"
        Me.Label27.Location = New System.Drawing.Point(10, 216)
        Me.Label27.Size = New System.Drawing.Size(150, 24)
        Me.Label27.Text = "Company ID"
        Me.Connect_GroupBox1.Controls.Add(Me._CompanyIDMssql)
        Me._CompanyIDMssql.Name = "_CompanyIDMssql"
        Me._CompanyIDMssql.Location = New System.Drawing.Point(170, 216)
        Me._CompanyIDMssql.Size = New System.Drawing.Size(150, 24)
        Me._CompanyIDMssql.Text = ""
        Me.Connect_GroupBox1.Controls.Add(Me.Btn_ConnMain)
        Me.Btn_ConnMain.Name = "Btn_ConnMain"
        Me.Btn_ConnMain.Location = New System.Drawing.Point(10, 244)
        Me.Btn_ConnMain.Size = New System.Drawing.Size(150, 24)
        Me.Btn_ConnMain.Text = "Connect"
        Me.Connect_GroupBox1.Controls.Add(Me.Btn_ConnSave)
        Me.Btn_ConnSave.Name = "Btn_ConnSave"
        Me.Btn_ConnSave.Location = New System.Drawing.Point(170, 244)
        Me.Btn_ConnSave.Size = New System.Drawing.Size(150, 24)
        Me.Btn_ConnSave.Text = "Save"
        Me.Menu_Color_GroupBox.Controls.Add(Me.MenuColorClose_LB)
        Me.MenuColorClose_LB.Name = "MenuColorClose_LB"
        Me.MenuColorClose_LB.Location = New System.Drawing.Point(10, 20)
        Me.MenuColorClose_LB.Size = New System.Drawing.Size(110, 24)
        Me.MenuColorClose_LB.Text = "X"
        Me.Menu_Color_GroupBox.Controls.Add(Me.MCol_Col_LB)
        Me.MCol_Col_LB.Name = "MCol_Col_LB"
        Me.MCol_Col_LB.Location = New System.Drawing.Point(130, 20)
        Me.MCol_Col_LB.Size = New System.Drawing.Size(110, 24)
        Me.MCol_Col_LB.Text = ""
        Me.Menu_Color_GroupBox.Controls.Add(Me.MCol_Row_LB)
        Me.MCol_Row_LB.Name = "MCol_Row_LB"
        Me.MCol_Row_LB.Location = New System.Drawing.Point(250, 20)
        Me.MCol_Row_LB.Size = New System.Drawing.Size(110, 24)
        Me.MCol_Row_LB.Text = ""
        Me.Menu_Color_GroupBox.Controls.Add(Me.MCol_Col_Name_LB)
        Me.MCol_Col_Name_LB.Name = "MCol_Col_Name_LB"
        Me.MCol_Col_Name_LB.Location = New System.Drawing.Point(370, 20)
        Me.MCol_Col_Name_LB.Size = New System.Drawing.Size(110, 24)
        Me.MCol_Col_Name_LB.Text = ""
        Me.Menu_Color_GroupBox.Controls.Add(Me.MCol_RowName_LB)
        Me.MCol_RowName_LB.Name = "MCol_RowName_LB"
        Me.MCol_RowName_LB.Location = New System.Drawing.Point(490, 20)
        Me.MCol_RowName_LB.Size = New System.Drawing.Size(110, 24)
        Me.MCol_RowName_LB.Text = ""
        Me.Menu_Color_GroupBox.Controls.Add(Me.MenuColor_FSTR_Text)
        Me.MenuColor_FSTR_Text.Name = "MenuColor_FSTR_Text"
        Me.MenuColor_FSTR_Text.Location = New System.Drawing.Point(610, 20)
        Me.MenuColor_FSTR_Text.Size = New System.Drawing.Size(110, 24)
        Me.MenuColor_FSTR_Text.Text = ""
        Me.Menu_Color_GroupBox.Controls.Add(Me.MenuColor_DG)
        Me.MenuColor_DG.Name = "MenuColor_DG"
        Me.MenuColor_DG.Location = New System.Drawing.Point(10, 48)
        Me.MenuColor_DG.Size = New System.Drawing.Size(110, 24)
        Me.Menu_Color_GroupBox.Controls.Add(Me.MenuColor_Set_GroupBox2)
        Me.MenuColor_Set_GroupBox2.Name = "MenuColor_Set_GroupBox2"
        Me.MenuColor_Set_GroupBox2.Location = New System.Drawing.Point(10, 230)
        Me.MenuColor_Set_GroupBox2.Size = New System.Drawing.Size(740, 160)
        Me.MenuColor_Set_GroupBox2.Controls.Add(Me.Label47)
        Me.Label47.Name = "Label47"
        Me.Label47.Location = New System.Drawing.Point(10, 20)
        Me.Label47.Size = New System.Drawing.Size(140, 24)
        Me.Label47.Text = "Theme"
        Me.MenuColor_Set_GroupBox2.Controls.Add(Me.MainFormColor_ComboBox)
        Me.MainFormColor_ComboBox.Name = "MainFormColor_ComboBox"
        Me.MainFormColor_ComboBox.Location = New System.Drawing.Point(160, 20)
        Me.MainFormColor_ComboBox.Size = New System.Drawing.Size(140, 24)
        Me.MainFormColor_ComboBox.Text = ""
        Me.MenuColor_Set_GroupBox2.Controls.Add(Me.MCol_PlusValue_ComboBox)
        Me.MCol_PlusValue_ComboBox.Name = "MCol_PlusValue_ComboBox"
        Me.MCol_PlusValue_ComboBox.Location = New System.Drawing.Point(310, 20)
        Me.MCol_PlusValue_ComboBox.Size = New System.Drawing.Size(140, 24)
        Me.MCol_PlusValue_ComboBox.Text = "10"
        Me.MenuColor_Set_GroupBox2.Controls.Add(Me.MenuColorPlus_Button)
        Me.MenuColorPlus_Button.Name = "MenuColorPlus_Button"
        Me.MenuColorPlus_Button.Location = New System.Drawing.Point(460, 20)
        Me.MenuColorPlus_Button.Size = New System.Drawing.Size(140, 24)
        Me.MenuColorPlus_Button.Text = "+"
        Me.MenuColor_Set_GroupBox2.Controls.Add(Me.MenuColorMinus_Button)
        Me.MenuColorMinus_Button.Name = "MenuColorMinus_Button"
        Me.MenuColorMinus_Button.Location = New System.Drawing.Point(610, 20)
        Me.MenuColorMinus_Button.Size = New System.Drawing.Size(140, 24)
        Me.MenuColorMinus_Button.Text = "-"
        Me.MenuColor_Set_GroupBox2.Controls.Add(Me.MenuColor_Default_Refresh_Button)
        Me.MenuColor_Default_Refresh_Button.Name = "MenuColor_Default_Refresh_Button"
        Me.MenuColor_Default_Refresh_Button.Location = New System.Drawing.Point(10, 48)
        Me.MenuColor_Default_Refresh_Button.Size = New System.Drawing.Size(140, 24)
        Me.MenuColor_Default_Refresh_Button.Text = "Default"
        Me.MenuColor_Set_GroupBox2.Controls.Add(Me.SaveDFaultCompanyIDButton2)
        Me.SaveDFaultCompanyIDButton2.Name = "SaveDFaultCompanyIDButton2"
        Me.SaveDFaultCompanyIDButton2.Location = New System.Drawing.Point(160, 48)
        Me.SaveDFaultCompanyIDButton2.Size = New System.Drawing.Size(140, 24)
        Me.SaveDFaultCompanyIDButton2.Text = "Save"
        Me.MenuColor_Set_GroupBox2.Controls.Add(Me.MenuColorFY_CheckBox)
        Me.MenuColorFY_CheckBox.Name = "MenuColorFY_CheckBox"
        Me.MenuColorFY_CheckBox.Location = New System.Drawing.Point(310, 48)
        Me.MenuColorFY_CheckBox.Size = New System.Drawing.Size(140, 24)
        Me.MenuColorFY_CheckBox.Text = "Every Financial Year"
        Me.MenuColor_Set_GroupBox2.Controls.Add(Me.RadioButton1)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Location = New System.Drawing.Point(460, 48)
        Me.RadioButton1.Size = New System.Drawing.Size(140, 24)
        Me.RadioButton1.Text = "Main"
        Me.MenuColor_Set_GroupBox2.Controls.Add(Me.RadioButton2)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Location = New System.Drawing.Point(610, 48)
        Me.RadioButton2.Size = New System.Drawing.Size(140, 24)
        Me.RadioButton2.Text = "Fore"
        Me.MenuColor_Set_GroupBox2.Controls.Add(Me.RadioButton3)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Location = New System.Drawing.Point(10, 76)
        Me.RadioButton3.Size = New System.Drawing.Size(140, 24)
        Me.RadioButton3.Text = "Back"
        Me.MenuColor_Set_GroupBox2.Controls.Add(Me.MP_RC0ComboBox)
        Me.MP_RC0ComboBox.Name = "MP_RC0ComboBox"
        Me.MP_RC0ComboBox.Location = New System.Drawing.Point(160, 76)
        Me.MP_RC0ComboBox.Size = New System.Drawing.Size(140, 24)
        Me.MP_RC0ComboBox.Text = ""
        Me.MenuColor_Set_GroupBox2.Controls.Add(Me.ComboBox2)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Location = New System.Drawing.Point(310, 76)
        Me.ComboBox2.Size = New System.Drawing.Size(140, 24)
        Me.ComboBox2.Text = ""
        Me.MenuColor_Set_GroupBox2.Controls.Add(Me.ComboBox3)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Location = New System.Drawing.Point(460, 76)
        Me.ComboBox3.Size = New System.Drawing.Size(140, 24)
        Me.ComboBox3.Text = ""
        Me.MenuColor_Set_GroupBox2.Controls.Add(Me.ComboBox4)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Location = New System.Drawing.Point(610, 76)
        Me.ComboBox4.Size = New System.Drawing.Size(140, 24)
        Me.ComboBox4.Text = ""
        Me.GroupBox_Error.Controls.Add(Me.Error_Label)
        Me.Error_Label.Name = "Error_Label"
        Me.Error_Label.Location = New System.Drawing.Point(10, 20)
        Me.Error_Label.Size = New System.Drawing.Size(150, 24)
        Me.Error_Label.Text = ""
        Me.TableLayoutPanel1.Controls.Add(Me.ASoftware_Name)
        Me.ASoftware_Name.Name = "ASoftware_Name"
        Me.ASoftware_Name.Text = "RalmeLix"
        Me.ASoftware_Name.AutoSize = True
        Me.TableLayoutPanel1.Controls.Add(Me.FinancialYearforAll)
        Me.FinancialYearforAll.Name = "FinancialYearforAll"
        Me.FinancialYearforAll.Text = ""
        Me.FinancialYearforAll.AutoSize = True
        Me.TableLayoutPanel1.Controls.Add(Me.CompanyIDforAll)
        Me.CompanyIDforAll.Name = "CompanyIDforAll"
        Me.CompanyIDforAll.Text = ""
        Me.CompanyIDforAll.AutoSize = True
        Me.TableLayoutPanel1.Controls.Add(Me.Demo)
        Me.Demo.Name = "Demo"
        Me.Demo.Text = "Demo"
        Me.Demo.AutoSize = True
        '
        'ColorPanel and its direct children
        '
        Me.ColorPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Height = 30
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.PictureBox1.Location = New System.Drawing.Point(10, 10)
        Me.PictureBox1.Size = New System.Drawing.Size(150, 80)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CompanyName_LB.Location = New System.Drawing.Point(170, 10)
        Me.CompanyName_LB.Size = New System.Drawing.Size(500, 30)
        Me.CompanyName_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.CompanyName_LB.Text = "Company"
        Me.AddressLine_LB.Location = New System.Drawing.Point(170, 45)
        Me.AddressLine_LB.Size = New System.Drawing.Size(500, 24)
        Me.Scroll_Text.Location = New System.Drawing.Point(170, 75)
        Me.Scroll_Text.Size = New System.Drawing.Size(500, 24)
        Me.GoTo_Button.Location = New System.Drawing.Point(10, 110)
        Me.GoTo_Button.Size = New System.Drawing.Size(100, 28)
        Me.GoTo_Button.Text = "Go To"
        Me.Goto_ListBox.Location = New System.Drawing.Point(10, 140)
        Me.Goto_ListBox.Size = New System.Drawing.Size(200, 260)
        Me.Goto_ListBox.Visible = False
        Me.ShowLicence_LB.Location = New System.Drawing.Point(350, 190)
        Me.ShowLicence_LB.Size = New System.Drawing.Size(120, 24)
        Me.ShowLicence_LB.Text = "Licence"
        Me.Temp_DTP.Location = New System.Drawing.Point(10, 700)
        Me.Temp_DTP.Visible = False
        Me.BackEnd_Version_DG.Location = New System.Drawing.Point(10, 700)
        Me.BackEnd_Version_DG.Visible = False
        Me.HSN_DataGridViewPP.Location = New System.Drawing.Point(10, 700)
        Me.HSN_DataGridViewPP.Visible = False
        Me.PictureBox2.Size = New System.Drawing.Size(60, 40)
        Me.ErrorTextbox.Multiline = True
        Me.ErrorTextbox.Size = New System.Drawing.Size(310, 60)
        Me.Out_TextBox.Location = New System.Drawing.Point(10, 580)
        Me.Out_TextBox.Size = New System.Drawing.Size(310, 24)
        Me._pass_TB.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Password_TB.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Save_Host_Button1.Enabled = False
        Me.Btn_ConnSave.Enabled = False
        Me.Demo.Visible = False
        Me.DateCutoff.Visible = False
        Me.currentCutoff.Visible = False
        Me.De_OT_FinancialYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MainFormColor_ComboBox.Items.AddRange(New Object() {"Default-Main", "Default-Alternate", "User Defined"})
        Me.MCol_PlusValue_ComboBox.Items.AddRange(New Object() {"1", "5", "10", "20", "50"})
        '
        'MenuColor_DG: the seven columns the colour code reads, in order
        '
        Me.MenuColor_DG.Location = New System.Drawing.Point(10, 50)
        Me.MenuColor_DG.Size = New System.Drawing.Size(740, 170)
        Me.MenuColor_DG.AllowUserToAddRows = False
        Me.MenuColor_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BG_AREA_, Me.BG_AREA_R, Me.BG_AREA_Green, Me.BG_AREA_Yellow, Me.BG_AREA_DEF_USER_DEF, Me.BG_AREA_CLIENT_ID, Me.BG_AREA_COMPANY_ID})
        Me.BG_AREA_.Name = "BG_AREA_"
        Me.BG_AREA_.HeaderText = "Area"
        Me.BG_AREA_R.Name = "BG_AREA_R"
        Me.BG_AREA_R.HeaderText = "Red"
        Me.BG_AREA_Green.Name = "BG_AREA_Green"
        Me.BG_AREA_Green.HeaderText = "Green"
        Me.BG_AREA_Yellow.Name = "BG_AREA_Yellow"
        Me.BG_AREA_Yellow.HeaderText = "Blue"
        Me.BG_AREA_DEF_USER_DEF.Name = "BG_AREA_DEF_USER_DEF"
        Me.BG_AREA_DEF_USER_DEF.HeaderText = "Default / User Defined"
        Me.BG_AREA_CLIENT_ID.Name = "BG_AREA_CLIENT_ID"
        Me.BG_AREA_CLIENT_ID.HeaderText = "Client ID"
        Me.BG_AREA_COMPANY_ID.Name = "BG_AREA_COMPANY_ID"
        Me.BG_AREA_COMPANY_ID.HeaderText = "Company ID"
        Me.BG_AREA_.ReadOnly = True
        '
        'Timers
        '
        Me.RenewalTimer.Interval = 60000
        Me.AutoBackupTimer.Interval = 60000
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(1200, 800)
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "Form1"
        Me.Text = "RalmeLix"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
