' Holds the fields of the application's main window, a Form subclass split across partial
' declarations so that other parts of MainForm can share these members. The fields fall into three
' groups: seventeen List(Of String) buffers, a set of scalar String and Integer working values,
' and WithEvents references to the grid, text, tab, picture and button controls the form hosts.
' None of the fields is assigned here, so every reference starts as Nothing and the Integers start
' at zero. Whatever part of the class first uses a member must therefore create or set it first.
' The DesignerGenerated attribute tells the Visual Basic compiler that, when the class declares no
' constructor of its own, it should synthesize one that calls InitializeComponent.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dim at class level makes these private instance fields. Each list is declared without New,
    ''' so it stays Nothing until some member assigns a list, and calling Add or Count on it before
    ''' then raises NullReferenceException.
    ''' </summary>
    Dim Transaction_details As List(Of String)
    Dim Document_details As List(Of String)
    Dim seller_details As List(Of String)
    Dim buyer_details As List(Of String)
    Dim dispatch_details As List(Of String)
    Dim ship_details As List(Of String)
    Dim export_details As List(Of String)
    Dim payment_details As List(Of String)
    Dim reference_details As List(Of String)
    Dim document_period_details As List(Of String)
    Dim preceding_document_details As List(Of String)
    Dim contact_details As List(Of String)
    Dim additional_document_details As List(Of String)
    Dim ewaybill_details As List(Of String)
    Dim value_details As List(Of String)
    Dim item_list As List(Of String)
    Dim batch_details As List(Of String)
    ''' <summary>
    ''' Integer field with no initializer, so it reads 0 until it is set, and any test against it
    ''' before assignment sees the zero case.
    ''' </summary>
    Dim ShipDetailAvail As Integer
    ''' <summary>
    ''' Plain String fields start as Nothing rather than an empty string. String.IsNullOrEmpty
    ''' covers both an unset field and a cleared one, and a comparison with = in Visual Basic also
    ''' treats Nothing as equal to an empty string.
    ''' </summary>
    Dim TransactionUnique As String
    Dim TransferText As String
    Dim FieldNameGet As String
    ''' <summary>
    ''' Array field with no bounds, so it is Nothing until a Split result or ReDim is stored in it,
    ''' and reading its Length or an element before then fails.
    ''' </summary>
    Dim ItemFName_split_vbcrlf() As String
    Dim Td_supply_type As String
    Dim Td_charge_type As String
    Dim Td_Igst_on_intra As String
    Dim Td_ecommerce_gstin As String
    Dim Td_document_type As String
    Dim Td_ewaybill_transportation_distance As String
    Dim Td_item_list_is_service As String
    Dim ExecuteMa As Integer
    ''' <summary>
    ''' The strings from here on have no initial value in this declaration. They belong to the form
    ''' instance, so each open MainForm keeps its own copies, and their contents last only as long
    ''' as that form object.
    ''' </summary>
    Dim gspappid As String
    Dim gspappsecret As String
    Dim Authroise_Http As String
    Dim EI_Generate_IRN_Http As String
    Dim Authroise_Http_for_Production As String
    Dim EI_Generate_IRN_Http_for_Production As String
    Dim EI_authorization As String
    Dim DataforEI_requestid As String
    Dim EI_requestid As String
    Dim EI_gstin As String
    Dim EI_password As String
    Dim EI_user_name As String
    Dim EI_GrandType As String
    ''' <summary>
    ''' Declared Private explicitly, which gives the same access as the neighbouring Dim fields. It
    ''' is the only field in this block written that way.
    ''' </summary>
    Private RecedCommand As String
    Dim RootDir As String
    ''' <summary>
    ''' This field and the one around it are separate variables despite their similar names, so
    ''' assigning one leaves the others unchanged.
    ''' </summary>
    Dim Root_Directory As String
    Dim Data_Direcotry As String
    Dim Customer_or_Vendor_Name As String

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reference visible to other code in the same assembly, and
    ''' WithEvents lets methods attach to its events through Handles clauses. Reassigning one of
    ''' these fields moves those Handles bindings from the old control object to the new one.
    ''' </summary>
    Friend WithEvents Item_DG As DataGridView
    Friend WithEvents Main_DG As DataGridView
    Friend WithEvents INV_Json As RichTextBox
    Friend WithEvents Batch_DG As DataGridView
    Friend WithEvents T_Main_DG As DataGridView
    Friend WithEvents T_Item_DG As DataGridView
    Friend WithEvents DBBK_SettingSavedDataGridView As DataGridView
    ''' <summary>
    ''' The tab pages are separate fields from the tab control. A page appears in the control only
    ''' once it is added to the TabPages collection, which this declaration does not do.
    ''' </summary>
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents CoNameSettingGroupBox1 As GroupBox
    Friend WithEvents AutoBackinHrs_TB As TextBox
    Friend WithEvents AutoBackHrs_CB As CheckBox
    Friend WithEvents ManufactureNorm_CB As CheckBox
    Friend WithEvents Enable2ndHSN_CheckBox As CheckBox
    Friend WithEvents Label59 As Label
    Friend WithEvents Br_Code_LB As Label
    Friend WithEvents DefComdTimeOut_CB As ComboBox
    Friend WithEvents Br_Code_TB As TextBox
    Friend WithEvents ENLocation_CheckBox As CheckBox
    Friend WithEvents EnableHSNMultiTax_CB As CheckBox
    Friend WithEvents Inventroy_CB As CheckBox
    Friend WithEvents VoucherEntry_CheckBox As CheckBox
    Friend WithEvents OldJournal_CheckBox As CheckBox
    Friend WithEvents Label55 As Label
    Friend WithEvents Co_Bank_Ac_Type_TB As TextBox
    Friend WithEvents Label54 As Label
    Friend WithEvents Co_Bank_IFSC_TB As TextBox
    Friend WithEvents Label53 As Label
    Friend WithEvents Co_BankAc_No_TB As TextBox
    Friend WithEvents Label52 As Label
    Friend WithEvents Co_BankDetails_TB As TextBox
    Friend WithEvents Label51 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents bc_DGV_Module As DataGridView
    Friend WithEvents CountryCodeComboBox1 As ComboBox
    Friend WithEvents Br_Inv_Enable_CheckBox As CheckBox
    Friend WithEvents Veh_Mgmt_DB_CheckBox As CheckBox
    Friend WithEvents MultiBackup_CheckBox As CheckBox
    Friend WithEvents Label46 As Label
    Friend WithEvents CompanyAddressPlace_4 As TextBox
    Friend WithEvents CompanyAddressPlace_3 As TextBox
    Friend WithEvents UpdateAuto_CheckBox1 As CheckBox
    Friend WithEvents Label31 As Label
    Friend WithEvents B2cl_Cutoff_Amount_CB As ComboBox
    Friend WithEvents Label30 As Label
    Friend WithEvents Login_CheckBox As CheckBox
    Friend WithEvents FromStateComboBox1 As ComboBox
    Friend WithEvents SaveDFaultCompanyIDButton2 As Button
    Friend WithEvents Save2Button1 As Button
    Friend WithEvents Chg_ClientidPanel1 As Panel
    Friend WithEvents SaveDefaulclientIDtButton1 As Button
    Friend WithEvents Label25 As Label
    Friend WithEvents Chg_ClientId_ComboBox1 As ComboBox
    Friend WithEvents Chg_ClientID_Button3 As Button
    Friend WithEvents Label14 As Label
    Friend WithEvents CompanyID As ComboBox
    Friend WithEvents ChangeCompanyID_Button2 As Button
    Friend WithEvents Label42 As Label
    Friend WithEvents De_OT_FinancialYear As ComboBox
    Friend WithEvents CompanyNo_LB As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents ChangeFYButton As Button
    Friend WithEvents CompanyAddressPlace_2 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents CompanyName_TextBox As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents CompanyAddressPlace As TextBox
    Friend WithEvents Company_GSTNo As TextBox
    Friend WithEvents Label12 As Label
    ''' <summary>
    ''' DataGridView fields, like every control field here, are Nothing until they are constructed
    ''' and assigned, so code that runs before that setup cannot read their Rows or Columns.
    ''' </summary>
    Friend WithEvents Shipper_DG As DataGridView
    Friend WithEvents Buyer_DG As DataGridView
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    ''' <summary>
    ''' The DateTimePicker exposes its Value as a DateTime, so code reading it gets a date rather
    ''' than the text the TextBox fields return.
    ''' </summary>
    Friend WithEvents Temp_DtTimePicker As DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents PinCode_TB As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Locality_TB As TextBox
    Friend WithEvents Label70 As Label
    Friend WithEvents Email_TB As TextBox
    Friend WithEvents Label71 As Label
    Friend WithEvents PhoneNo_TB As TextBox
    ''' <summary>
    ''' RichTextBox fields expose both Text and Rtf. Reading Text returns the plain content without
    ''' formatting, while Rtf carries the markup.
    ''' </summary>
    Friend WithEvents Item_Json As RichTextBox
    Friend WithEvents Main_Json As RichTextBox
    Friend WithEvents RichTextBox4 As RichTextBox
    Friend WithEvents All_Item_Json As RichTextBox
    Friend WithEvents TempItem_RT As RichTextBox
    Friend WithEvents QrCode_RT As RichTextBox
    ''' <summary>
    ''' Assigning a PictureBox's Image property replaces what that control displays.
    ''' </summary>
    Friend WithEvents Pic As PictureBox
    Friend WithEvents Authorise_RT As RichTextBox
    Friend WithEvents Full_DG As DataGridView
    Friend WithEvents Authorised As RichTextBox
    Friend WithEvents Toten_Access_RT As RichTextBox
    Friend WithEvents Authorised_RT As RichTextBox
    Friend WithEvents EI_IRNRichTextBox As RichTextBox
    Friend WithEvents EI_Send_Details_RT As RichTextBox
    ''' <summary>
    ''' Because this Button is declared WithEvents, a method can receive its clicks through a
    ''' Handles Try_Btn.Click clause.
    ''' </summary>
    Friend WithEvents Try_Btn As Button
    Friend WithEvents Main_MA As RichTextBox
    Friend WithEvents Adq_Items As RichTextBox
    Friend WithEvents Authorise_Master_RT As RichTextBox
    Friend WithEvents Label73 As Label
    Friend WithEvents StateTB As ComboBox
    Friend WithEvents Error_Text_RT As RichTextBox
    Friend WithEvents Irn_RT As RichTextBox
    Friend WithEvents SignedQRCode_RT As RichTextBox
    Friend WithEvents SignedInvoice_RT As RichTextBox
    Friend WithEvents EwbValidTill_TB As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents requestId_TB As TextBox
    Friend WithEvents alert_TB As TextBox
    Friend WithEvents Status_TB As TextBox
    Friend WithEvents EinvoicePdf_TB As TextBox
    Friend WithEvents QRCodeUrl_TB As TextBox
    Friend WithEvents EwbDt_TB As TextBox
    Friend WithEvents EwbNo_TB As TextBox
    Friend WithEvents AckDt_TB As TextBox
    Friend WithEvents AckNo_TB As TextBox
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents QueryDataGridView As DataGridView
    Friend WithEvents Authorise_Master_Production_RT As RichTextBox
    Friend WithEvents PictureBox_Gif As PictureBox
    Friend WithEvents OKFirst_RichTextBox As RichTextBox
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents Shipping_RTB As RichTextBox
    Friend WithEvents Dispatch_RTB As RichTextBox
    Friend WithEvents Label72 As Label
    Friend WithEvents Legal_Name_TB As TextBox
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents Export_Details_Null_RTB As RichTextBox
    Friend WithEvents Export_Details_Data_RTB As RichTextBox
    Friend WithEvents Export_Main_Json As RichTextBox
    Friend WithEvents Export_Item_Json As RichTextBox
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents RichTextBox2 As RichTextBox
    ''' <summary>
    ''' Last control field. It is a TextBox distinct from the TransferText String field declared
    ''' earlier, so writing one does not update the other.
    ''' </summary>
    Friend WithEvents TransferText_TextBox As TextBox

End Class
