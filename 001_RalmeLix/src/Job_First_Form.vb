Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports System.Math
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Threading.Thread
Imports System.Net.Mail
Imports System.Drawing
Imports System.Security.Cryptography
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Job_First_Form
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from any code in the same assembly. WithEvents lets a
    ''' Handles clause bind to the field, and assigning a new control moves those handlers to it.
    ''' Setting the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' A TabPage appears only while it sits in some TabControl's TabPages collection. Setting its
    ''' Visible property does not remove its tab header, so hiding a page means removing it from the
    ''' collection and inserting it back later at the index wanted.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' TabControl_Name is the TabControl. TabControl_Customer below is declared as a TabPage, so it
    ''' has no TabPages collection of its own.
    ''' </summary>
    Friend WithEvents TabControl_Name As System.Windows.Forms.TabControl
    Friend WithEvents TabControl_Customer As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Text of an empty TextBox is an empty string, not Nothing. Val("") returns 0 while CDec("")
    ''' throws InvalidCastException, so the conversion chosen decides whether a cleared balance box
    ''' reads as zero or stops the calculation.
    ''' </summary>
    Friend WithEvents Bal_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    ''' <summary>
    ''' Columns are shown in the order they were added to this grid's Columns collection and by
    ''' their DisplayIndex, not in the order of the field declarations below. A cell read through
    ''' the column's Name keeps working if the columns are reordered. A cell read by a fixed number
    ''' does not.
    ''' </summary>
    Friend WithEvents De_Total_DataGridView4 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' A text box column with no ValueType set hands back edited cell values as strings. Totals
    ''' read from these cells need a numeric conversion before any arithmetic.
    ''' </summary>
    Friend WithEvents De_Tot_Gross_Total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Basic As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Disc_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Disc_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Disc_3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Adjust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Disc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Total_Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Tax1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Tax2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Tax3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Tax4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Tax5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Total_Tax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Recover_Amt As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Imports System.Math lets this class call Round without a prefix. Its default midpoint rule
    ''' rounds to the nearest even digit, so Round(2.5) is 2 and Round(3.5) is 4. Passing
    ''' MidpointRounding.AwayFromZero makes 2.5 give 3.
    ''' </summary>
    Friend WithEvents De_Tot_Rounded As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_MRP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_GA_Add As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Save As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Paid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Bal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_GA_Round As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Int_Extra_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Int_Extra_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Kgs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Products As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_TCS_Percent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_TCS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_GrossWithoutTCS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Dec_Gross_Total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_SumTax1_2_3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_SumTax_4_5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Bil_Profit As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A Button raises Click for a mouse click, for Space or Enter while it has focus, and for
    ''' PerformClick called from code. Any handler bound through WithEvents runs in every one of
    ''' those cases.
    ''' </summary>
    Friend WithEvents Cust_Update_Button As System.Windows.Forms.Button
    ''' <summary>
    ''' A Panel is a plain container. Hiding or disabling it hides or disables every control placed
    ''' inside it, and moving it moves them all together.
    ''' </summary>
    Friend WithEvents DM_Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The date is kept both as text here and as the picker below. Nothing in these declarations
    ''' keeps the two in step.
    ''' </summary>
    Friend WithEvents J_DtOfSale_TB As TextBox
    ''' <summary>
    ''' J_KeyNo and J_KMS accept any characters. CInt("abc") throws InvalidCastException, and the
    ''' result of CInt("12,500") depends on the current culture's group separator, so the text needs
    ''' checking before it is used as a number.
    ''' </summary>
    Friend WithEvents J_KeyNo As TextBox
    Friend WithEvents J_KMS As TextBox
    ''' <summary>
    ''' A DateTimePicker has no empty state. Value is always a DateTime between MinDate and MaxDate,
    ''' so "no date entered" cannot be read from it.
    ''' </summary>
    Friend WithEvents J_DtOfSale As DateTimePicker
    Friend WithEvents Label14 As Label
    ''' <summary>
    ''' SelectedIndexChanged fires when code sets SelectedIndex, and also when Items.Clear drops the
    ''' selection to -1, not only when the user picks an entry. Handlers on this box therefore also
    ''' run while the list is being refilled.
    ''' </summary>
    Friend WithEvents J_TypeOfJob As ComboBox
    Friend WithEvents Label47 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents J_Remark As TextBox
    Friend WithEvents J_EngNo As TextBox
    Friend WithEvents Label8 As Label
    ''' <summary>
    ''' SelectedItem returns Object. An item added as the string "7" comes back as a string, so it
    ''' needs converting before arithmetic. Two such strings compared as text put "10" before "7".
    ''' </summary>
    Friend WithEvents J_RemDay As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    ''' <summary>
    ''' J_Model and J_Color are independent ComboBoxes, and choosing in one does not change the
    ''' other's list. Items.Add appends, so refilling either box without Items.Clear first leaves
    ''' duplicate entries.
    ''' </summary>
    Friend WithEvents J_Model As ComboBox
    Friend WithEvents J_Color As ComboBox
    ''' <summary>
    ''' Unless DropDownStyle is DropDownList, Text can hold a value that is not in Items, and
    ''' SelectedIndex is then -1. Reading SelectedItem alone can miss what the user typed.
    ''' </summary>
    Friend WithEvents CityTB As System.Windows.Forms.ComboBox
    Friend WithEvents Cust_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    ''' <summary>
    ''' State_Code and StateTB are separate ComboBoxes, and selecting an entry in one does not move
    ''' the other. Any pairing between them comes from a SelectedIndexChanged handler. A handler
    ''' that sets the other box raises that box's own event in turn.
    ''' </summary>
    Friend WithEvents State_Code As System.Windows.Forms.ComboBox
    Friend WithEvents StateTB As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' ZipTB keeps the code as text. A numeric conversion drops leading zeros, so "007" becomes 7
    ''' and does not turn back into the same text.
    ''' </summary>
    Friend WithEvents ZipTB As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ten-digit number does not fit in Integer, whose maximum is 2,147,483,647, so
    ''' CInt("9876543210") throws OverflowException. Every numeric conversion also loses a leading
    ''' zero or plus sign, while a String keeps the number whole.
    ''' </summary>
    Friend WithEvents J_MobileNo As TextBox
    Friend WithEvents De_Name_TB As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    ''' <summary>
    ''' When Multiline is set, Text carries line breaks as vbCrLf and Lines returns one string per
    ''' line. Code that stores or prints the address as a single line has to join or replace those
    ''' breaks itself.
    ''' </summary>
    Friend WithEvents J_Address As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents J_GSTNo As TextBox
    Friend WithEvents TabPage_CV_Add1 As TabPage
    Friend WithEvents ShowFull_DataMain_btn As Button
    ''' <summary>
    ''' These two TextBoxes are separate fields, and nothing here recomputes one when the other
    ''' changes. Any rule tying them together runs in handlers, and TextChanged fires for code
    ''' writes as well as for typing.
    ''' </summary>
    Friend WithEvents De_TotalGrossDiscount_DAmt As TextBox
    Friend WithEvents De_TotalGrossDiscount As TextBox
    Friend WithEvents Panel3 As Panel
    ''' <summary>
    ''' Assigning a Value outside MinDate to MaxDate throws ArgumentOutOfRangeException. A date
    ''' copied in from stored text must be parsed and range-checked before it is set here.
    ''' </summary>
    Friend WithEvents Temp_DateTimePicker_Tabpage3 As DateTimePicker
    ''' <summary>
    ''' Clearing a TextBox from code, with Clear or by assigning an empty Text, raises its
    ''' TextChanged event. Any handler on each cleared shipping box runs once per box.
    ''' </summary>
    Friend WithEvents Clear_ShipAddress_Button As Button
    Friend WithEvents Label37 As Label
    ''' <summary>
    ''' This is a TextBox, not a ComboBox like State_Code. It has no item list to restrict what is
    ''' entered.
    ''' </summary>
    Friend WithEvents Ship_State_Code As TextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents Label31 As Label
    ''' <summary>
    ''' The shipping name, address and ID boxes have no binding to the customer fields above.
    ''' Copying from one set to the other is a one-time assignment, and later edits on either side
    ''' do not carry over.
    ''' </summary>
    Friend WithEvents De_Ship_Address As TextBox
    Friend WithEvents De_Ship_Name_TB As TextBox
    Friend WithEvents Ship_Cust_ID As TextBox
    Friend WithEvents De_Ship_Name_LB As Label
    Friend WithEvents De_MainGroupBox2 As GroupBox
    Friend WithEvents CellMa3 As TextBox
    ''' <summary>
    ''' A ListBox reports SelectedIndex -1 and SelectedItem Nothing when no entry is chosen.
    ''' Items.Clear also drops the selection, so code reading it after a refill must allow for that.
    ''' </summary>
    Friend WithEvents De_Main_DataGrid_ListBox As ListBox
    ''' <summary>
    ''' With AllowUserToAddRows at its default True, the grid keeps an empty placeholder row at the
    ''' end, so three filled rows give Rows.Count 4. Loops over rows must skip the row whose
    ''' IsNewRow is True.
    ''' </summary>
    Friend WithEvents De_Main_DataGridView As DataGridView
    ''' <summary>
    ''' All eight DeF_ and Def_ columns are text box columns, so numbers and flags come back as the
    ''' strings typed or assigned. A cell never touched can hold Nothing, while an edited and
    ''' emptied one can hold "", so a test for only one of these misses the other.
    ''' </summary>
    Friend WithEvents DeF_DbName As DataGridViewTextBoxColumn
    Friend WithEvents DeF_Priority As DataGridViewTextBoxColumn
    Friend WithEvents DeF_Display As DataGridViewTextBoxColumn
    Friend WithEvents DeF_Value As DataGridViewTextBoxColumn
    Friend WithEvents Def_SValue As DataGridViewTextBoxColumn
    Friend WithEvents Def_Type As DataGridViewTextBoxColumn
    Friend WithEvents Def_DefaultValue As DataGridViewTextBoxColumn
    Friend WithEvents Def_HelpCell As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Each of these buttons raises its own Click, and nothing in the declarations orders them or
    ''' disables one while another's handler runs. Which button may be used at which moment is
    ''' governed by their Enabled properties at run time.
    ''' </summary>
    Friend WithEvents MakeNew_Btn As Button
    Friend WithEvents ItemFullPage_BTN As Button
    Friend WithEvents De_ReportButton As Button
    Friend WithEvents De_Invoice_Type As Button
    Friend WithEvents PrintButton As Button
    Friend WithEvents PrintPreviewButton As Button
    Friend WithEvents SaveButton As Button
    Friend WithEvents ModifyButton As Button
    Friend WithEvents NewButton As Button
    Friend WithEvents De_ControlButton As Button
    Friend WithEvents TranNo_Next_Btn As Button
    Friend WithEvents TranNo_Previous_Btn As Button
    Friend WithEvents CurserRestTextBox As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents De_No As TextBox
    ''' <summary>
    ''' Value carries the time of day as well as the date. Comparing or storing only the day needs
    ''' Value.Date.
    ''' </summary>
    Friend WithEvents De_Dated As DateTimePicker
    Friend WithEvents Label7 As Label
    Friend WithEvents ProductGroupBox2 As GroupBox
    ''' <summary>
    ''' CellValueChanged is raised only after an edit is committed, usually when the cell is left.
    ''' While a cell is still in edit mode its Value is the old one, and the typed text sits in
    ''' EditingControl.
    ''' </summary>
    Friend WithEvents De_ProductDataGridView As DataGridView
    ''' <summary>
    ''' TextChanged fires on every keystroke and again when code assigns Text, including clearing
    ''' it. A search started from that event therefore runs once per character typed and once more
    ''' on reset.
    ''' </summary>
    Friend WithEvents De_Search_Text As TextBox
    ''' <summary>
    ''' Labels raise Click like Buttons, so WithEvents handlers can bind to these two. A Label
    ''' cannot take focus, though, so it cannot be worked from the keyboard the way a Button can.
    ''' </summary>
    Friend WithEvents De_PlusRow_LB As Label
    Friend WithEvents De_MinusRow_LB As Label
    Friend WithEvents CustListGroupBox2 As GroupBox
    ''' <summary>
    ''' Each of these grids has its own Rows and Columns. Filling one does not fill the other, and a
    ''' row index valid in one can be out of range in the other.
    ''' </summary>
    Friend WithEvents Cust_DataGridView_Main As DataGridView
    Friend WithEvents Cust_DataGridView As DataGridView
    ''' <summary>
    ''' Setting SelectedIndex or SelectedTab from code raises Selecting, Selected and
    ''' SelectedIndexChanged just as a user click does. Cancelling Selecting keeps the current page.
    ''' </summary>
    Friend WithEvents Setting_TabControl As TabControl
    Friend WithEvents ProductPage As TabPage
    Friend WithEvents DeItem_Set_Panel3 As Panel
    Friend WithEvents HelpWindow As Button
    ''' <summary>
    ''' CheckedChanged fires whenever Checked changes, whether the user clicks or code sets it while
    ''' loading stored settings. Handlers that save or recalculate therefore also run during such a
    ''' load unless they check a flag first.
    ''' </summary>
    Friend WithEvents PriorityCheckBox As CheckBox
    Friend WithEvents De_CutofItemName_CB As ComboBox
    Friend WithEvents Label49 As Label
    Friend WithEvents CloseButton_De_It_Setting As Button
    Friend WithEvents Save_Button_De_It_Setting As Button
    Friend WithEvents De_Item_Setting_DataGridView As DataGridView
    Friend WithEvents De_It_DBName As DataGridViewTextBoxColumn
    Friend WithEvents De_It_Display As DataGridViewTextBoxColumn
    ''' <summary>
    ''' These flags are text. CBool("True") and CBool("1") both give True, but CBool("") throws
    ''' InvalidCastException, so an empty cell needs handling before conversion.
    ''' </summary>
    Friend WithEvents De_It_Visible As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A width from this column that is applied to a grid column's Width must not be below that
    ''' column's MinimumWidth, 5 by default. A smaller value makes the assignment throw
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents De_It_Width As DataGridViewTextBoxColumn
    Friend WithEvents De_It_Type As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Priority held as text sorts as text, so "10" comes before "2" and "9". Ordering by priority
    ''' means converting each value to a number first.
    ''' </summary>
    Friend WithEvents De_It_Priority As DataGridViewTextBoxColumn
    Friend WithEvents De_Item_Setting_ListBox As ListBox
    ''' <summary>
    ''' Grids keep their rows and cell values while Visible is False. Code can read and write these
    ''' two hidden grids at any time, and they hold their data until cleared.
    ''' </summary>
    Friend WithEvents De_Item_Setting_Show_BackDataGridView As DataGridView
    Friend WithEvents De_Item_Setting_BackDataGridView As DataGridView
    Friend WithEvents MasterItemPage As TabPage
    Friend WithEvents MasterProductPanel1 As Panel
    Friend WithEvents Label50 As Label
    Friend WithEvents De_MasterItem_Setup_2ndListBox As ListBox
    Friend WithEvents CloseButton_De_MIt As Button
    Friend WithEvents Save_Button_De_MIt As Button
    Friend WithEvents De_MasterItem_Setup_ListBox As ListBox
    Friend WithEvents De_MasterItem_Setup_DG As DataGridView
    Friend WithEvents De_MIt_DBName As DataGridViewTextBoxColumn
    Friend WithEvents De_MIt_Display As DataGridViewTextBoxColumn
    Friend WithEvents De_MIt_Hide As DataGridViewTextBoxColumn
    Friend WithEvents De_MIt_Width As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A DataGridViewRow already added to one grid cannot be added to another, since that throws
    ''' InvalidOperationException. Moving data between this grid and the setup grid above means
    ''' creating new rows or copying cell values.
    ''' </summary>
    Friend WithEvents De_MasterItem_Setup_Saved_DG As DataGridView
    Friend WithEvents OtherMainPage As TabPage
    Friend WithEvents Setting_TabControl2 As TabControl
    Friend WithEvents Setting_Main_TabPage As TabPage
    Friend WithEvents WidthIncrease_Button As Button
    Friend WithEvents Label53 As Label
    ''' <summary>
    ''' De_SetPay_ImgName is a text column, so it shows the stored name as text. A picture shown in
    ''' the grid would come from an image column or from painting in CellFormatting.
    ''' </summary>
    Friend WithEvents De_PaymentSetupDataGridView1 As DataGridView
    Friend WithEvents De_SetPay_Method As DataGridViewTextBoxColumn
    Friend WithEvents De_SetPay_AcNo As DataGridViewTextBoxColumn
    Friend WithEvents De_SetPay_AcName As DataGridViewTextBoxColumn
    Friend WithEvents De_SetPay_ImgName As DataGridViewTextBoxColumn
    Friend WithEvents DownBtn_CB As CheckBox
    ''' <summary>
    ''' Declared as a CheckBox, so its state is read from Checked, not Text.
    ''' </summary>
    Friend WithEvents WithOutFinancialControl_TB As CheckBox
    Friend WithEvents AlbumSize_DG As DataGridView
    Friend WithEvents AS_Short As DataGridViewTextBoxColumn
    Friend WithEvents AS_Size As DataGridViewTextBoxColumn
    Friend WithEvents Label35 As Label
    Friend WithEvents ST_Exempted_Sale As CheckBox
    Friend WithEvents De_StockNoDisplay_GB As GroupBox
    ''' <summary>
    ''' AutoSelectCB_Sel and AutoSelectCB are a ComboBox and a CheckBox with no link in these
    ''' declarations. Enabling the one from the other, or ignoring the combo's value while the box
    ''' is unchecked, is left to handlers.
    ''' </summary>
    Friend WithEvents AutoSelectCB_Sel As ComboBox
    Friend WithEvents AutoSelectCB As CheckBox
    ''' <summary>
    ''' The Custom_Option boxes are declared in descending order. Field order has no effect on
    ''' layout or on keyboard order, which follow Location and TabIndex.
    ''' </summary>
    Friend WithEvents Custom_Option22 As ComboBox
    Friend WithEvents Custom_Option21 As ComboBox
    Friend WithEvents Custom_Option12 As ComboBox
    Friend WithEvents Custom_Option11 As ComboBox
    ''' <summary>
    ''' With AutoCheck at its default True, checking a RadioButton clears only the others with the
    ''' same parent container. Radio buttons in different panels or group boxes are independent, and
    ''' all of one group can start unchecked until code sets one.
    ''' </summary>
    Friend WithEvents De_Custome_RadioButton As RadioButton
    Friend WithEvents Sl_withAddlTxt_CheckBox As CheckBox
    Friend WithEvents Label211 As Label
    ''' <summary>
    ''' Integer.TryParse returns False and sets its result to 0 for "" or "abc". That avoids an
    ''' exception, but an empty box then looks the same as a typed zero unless the return value is
    ''' checked.
    ''' </summary>
    Friend WithEvents De_Exp_Max_YR As TextBox
    Friend WithEvents De_Exp_Max_List As TextBox
    Friend WithEvents De_SerialNo_PrefixText As TextBox
    Friend WithEvents De_WithPrice_CheckBox As CheckBox
    Friend WithEvents HideZero_Stock_CheckBox As CheckBox
    Friend WithEvents Label156 As Label
    Friend WithEvents Label155 As Label
    Friend WithEvents De_EntertoNonSel_CheckBox As CheckBox
    Friend WithEvents De_Batch_Expire_Radio_button As RadioButton
    Friend WithEvents De_Desc_CheckBox2 As CheckBox
    Friend WithEvents De_NoSelection_RadioButton2 As RadioButton
    Friend WithEvents De_SerialNo_RadioButton1 As RadioButton
    Friend WithEvents De_Expiry_RadioButton1 As RadioButton
    Friend WithEvents ViewStockQty_CheckBox As CheckBox
    Friend WithEvents SVC_StockRestrict_CB As CheckBox
    Friend WithEvents SVC_CVBased_CB As CheckBox
    Friend WithEvents DualBackColor_CB As ComboBox
    Friend WithEvents DualColorRow_CheckBox As CheckBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents UnitComboBox As ComboBox
    Friend WithEvents HSNBaseNotBarcode_CheckBox As CheckBox
    Friend WithEvents Default_HSN2nd As CheckBox
    Friend WithEvents Multi_HSN_CB As CheckBox
    ''' <summary>
    ''' Disabling a GroupBox disables every control inside it, and each child's Enabled reads False
    ''' meanwhile. The child's own setting is kept and takes effect again when the box is enabled.
    ''' </summary>
    Friend WithEvents GrP_TCS_Setting As GroupBox
    ''' <summary>
    ''' Double arithmetic leaves binary remainders: 0.1 + 0.2 as Double is 0.30000000000000004,
    ''' while as Decimal it is 0.3. Converting percentage text with CDec rather than CDbl keeps
    ''' amounts exact to the written digits.
    ''' </summary>
    Friend WithEvents TCS_Percent_2_TB As TextBox
    Friend WithEvents Label229 As Label
    ''' <summary>
    ''' TCS_Aadr_Link and TCS_PAN_Link are TextBoxes, not LinkLabels. They show plain text and raise
    ''' no LinkClicked event, so any action on their contents needs its own handler.
    ''' </summary>
    Friend WithEvents TCS_Aadr_Link As TextBox
    Friend WithEvents Label228 As Label
    Friend WithEvents TCS_PAN_Link As TextBox
    Friend WithEvents Label227 As Label
    ''' <summary>
    ''' The percentage arrives as typed text. CDec and Decimal.Parse throw on blank or non-numeric
    ''' input, so a blank box must be handled before the value feeds a tax amount.
    ''' </summary>
    Friend WithEvents TCS_Percent_TB As TextBox
    Friend WithEvents Label226 As Label
    Friend WithEvents TCS_AC_Head As TextBox
    Friend WithEvents Label225 As Label
    Friend WithEvents TCS_CheckBox As CheckBox
    Friend WithEvents WgtPerKg_ComboBox As ComboBox
    Friend WithEvents De_WgtQtyField1_Help_CheckBox As CheckBox
    Friend WithEvents De_ShowPriceSelection_CheckBox As CheckBox
    Friend WithEvents De_Free_Item_CheckBox As CheckBox
    Friend WithEvents De_Composite_Invoice_CB As CheckBox
    Friend WithEvents De_Rev_Ext_Tax_TextBox As TextBox
    Friend WithEvents De_PriceDefault_LB As Label
    Friend WithEvents De_PriceDefault_ComboBox As ComboBox
    Friend WithEvents De_PriceIncludedTax_CB As CheckBox
    Friend WithEvents Label24 As Label
    Friend WithEvents De_RateHelp_CheckBox1 As CheckBox
    Friend WithEvents Label32 As Label
    Friend WithEvents De_TariffASHSN_CheckBox1 As CheckBox
    Friend WithEvents UQC_ComboBox As ComboBox
    Friend WithEvents GST_CheckBox As CheckBox
    Friend WithEvents HSNBaseInvoice_CheckBox As CheckBox
    ''' <summary>
    ''' CheckBoxes do not clear one another the way RadioButtons do. Any number of the boxes in this
    ''' panel can be checked at once, so code reading them must handle every combination.
    ''' </summary>
    Friend WithEvents AutosetPanel1 As Panel
    Friend WithEvents De_Auto_NextNo_Save_CB As CheckBox
    Friend WithEvents De_Auto_NextNo_CheckBox As CheckBox
    Friend WithEvents De_Auto_Unit_CheckBox As CheckBox
    Friend WithEvents De_Auto_Tax_CheckBox As CheckBox
    Friend WithEvents De_Auto_Discount_CheckBox As CheckBox
    Friend WithEvents De_Auto_SLNo_CheckBox As CheckBox
    ''' <summary>
    ''' Control state lives only in memory while this form instance exists. A checked box returns to
    ''' its designer value the next time the form is created, unless code stores and restores it.
    ''' </summary>
    Friend WithEvents Delete_All_Trans_CheckBox As CheckBox
    Friend WithEvents GroupBox6 As GroupBox
    ''' <summary>
    ''' Creating a Font with a family name that is not installed does not throw, because GDI+
    ''' substitutes a default family and a misspelt name silently prints in another face. A size of
    ''' 0 or less passed to the Font constructor throws ArgumentException.
    ''' </summary>
    Friend WithEvents FontNameComboBox As ComboBox
    Friend WithEvents Label117 As Label
    Friend WithEvents FontSizeComboBox As ComboBox
    Friend WithEvents De_FontSizeName_LB As Label
    Friend WithEvents RowHeightTextBox As TextBox
    Friend WithEvents SetRowHeightButton As Button
    Friend WithEvents Select_GroupBox1 As GroupBox
    Friend WithEvents De_RD_Customer As RadioButton
    Friend WithEvents De_RD_Vendor As RadioButton
    Friend WithEvents De_RD_SelectNothing As RadioButton
    Friend WithEvents De_RD_Department As RadioButton
    Friend WithEvents Contiue_TranNo_CB As CheckBox
    Friend WithEvents HEADITEM_CheckBox As CheckBox
    Friend WithEvents Save_Button_OtherMainSetting As Button
    Friend WithEvents Label19 As Label
    Friend WithEvents Label65 As Label
    ''' <summary>
    ''' PrinterSettings.InstalledPrinters from the imported System.Drawing.Printing lists the
    ''' printers installed on this machine. Assigning an uninstalled name to PrinterName leaves
    ''' IsValid False and makes printing throw InvalidPrinterException, so a name kept from another
    ''' computer may fail here.
    ''' </summary>
    Friend WithEvents cboPrinter As ComboBox
    Friend WithEvents De_PrintDocumentGroupBox1 As GroupBox
    ''' <summary>
    ''' De_Prn_BW_CB and the five De_Prn_BW_ boxes after it are separate CheckBoxes. Checking the
    ''' first neither checks nor enables the others, so any grouping among them comes from handlers.
    ''' </summary>
    Friend WithEvents De_Prn_BW_CB As CheckBox
    Friend WithEvents De_Prn_BW_EXT_CB As CheckBox
    Friend WithEvents De_Prn_BW_DUPE_CB As CheckBox
    Friend WithEvents De_Prn_BW_TRI_CB As CheckBox
    Friend WithEvents De_Prn_BW_DUP_CB As CheckBox
    Friend WithEvents De_Prn_BW_ORI_CB As CheckBox
    Friend WithEvents Label152 As Label
    ''' <summary>
    ''' Each of these five TextBoxes has a CheckBox with the same suffix below it, and they are tied
    ''' together by name only. Code that walks them must pair Original with Original, Duplicate with
    ''' Duplicate and so on explicitly.
    ''' </summary>
    Friend WithEvents De_Prn_Extra_TextBox As TextBox
    Friend WithEvents De_Prn_Transporter_TextBox As TextBox
    Friend WithEvents De_Prn_Triplicate_TextBox As TextBox
    Friend WithEvents De_Prn_Duplicate_TextBox As TextBox
    Friend WithEvents De_Prn_Original_TextBox As TextBox
    Friend WithEvents De_Prn_Extra As CheckBox
    Friend WithEvents De_Prn_Transporter As CheckBox
    Friend WithEvents De_Prn_Triplicate As CheckBox
    Friend WithEvents De_Prn_Duplicate As CheckBox
    Friend WithEvents De_Prn_Original As CheckBox
    Friend WithEvents Type_DGView As DataGridView
    Friend WithEvents AL_Name As DataGridViewTextBoxColumn
    Friend WithEvents AL_Short As DataGridViewTextBoxColumn
    Friend WithEvents AL_AlbumName As DataGridViewTextBoxColumn
    Friend WithEvents De_DefaultPrinter_LB As Label
    Friend WithEvents Previous_TransNumber As CheckBox
    Friend WithEvents MRPValue0_Blank_CB As CheckBox
    Friend WithEvents BOLDITEM_CheckBox As CheckBox
    Friend WithEvents Lan_MaGroupBox11 As GroupBox
    Friend WithEvents Label165 As Label
    Friend WithEvents Lang_Row_No_TextBox As TextBox
    Friend WithEvents Retail_Lang_Option_CheckBox As CheckBox
    Friend WithEvents De_ConSol_GST_Percentage_CheckBox4 As CheckBox
    ''' <summary>
    ''' Declared as a TextBox. ComboBox members such as SelectedIndex or Items do not exist on it.
    ''' </summary>
    Friend WithEvents Lang_ComboBox1 As TextBox
    Friend WithEvents GroupBox17 As GroupBox
    Friend WithEvents RowNo_AlignData_LineStart_LB As Label
    Friend WithEvents End_AlignedDataPrint_TB As TextBox
    ''' <summary>
    ''' Declared as a TextBox, like End_AlignedDataPrint_TB beside it. Both hold editable text.
    ''' </summary>
    Friend WithEvents End_AlignedDataPrint_LB As TextBox
    Friend WithEvents RowNo_AlignData_LB As Label
    Friend WithEvents AD_Label_LB As Label
    Friend WithEvents ADMaxSize_TB As TextBox
    Friend WithEvents Label277 As Label
    Friend WithEvents De_WaitPrintSelect_CheckBox1 As CheckBox
    ''' <summary>
    ''' String.Contains compares ordinally and is case-sensitive, so "Rice".Contains("rice") is
    ''' False. A name search that must ignore case uses IndexOf with
    ''' StringComparison.OrdinalIgnoreCase instead.
    ''' </summary>
    Friend WithEvents Search_CVNameAnyPart_CB As CheckBox
    Friend WithEvents SearchProductNameAnyPart_CB As CheckBox
    Friend WithEvents With_HSN_CheckBox As CheckBox
    Friend WithEvents De_HeaderGST_Sort_CheckBox3 As CheckBox
    Friend WithEvents De_PrintMultiple_CheckBox As CheckBox
    Friend WithEvents De_ConSol_GST_CheckBox4 As CheckBox
    Friend WithEvents Search_NameAnyPart_CB As CheckBox
    Friend WithEvents Setting_Add01_TabPage As TabPage
    Friend WithEvents TaxcSettingGroupBox2 As GroupBox
    Friend WithEvents Qty_Tax_CheckBox As CheckBox
    ''' <summary>
    ''' These five commission boxes hold text like the TCS boxes. The same conversion rule applies
    ''' before any value is used as a number.
    ''' </summary>
    Friend WithEvents TextCommPer5 As TextBox
    Friend WithEvents TextCommPer4 As TextBox
    Friend WithEvents TextCommPer3 As TextBox
    Friend WithEvents TextCommPer2 As TextBox
    Friend WithEvents TextCommPer1 As TextBox
    Friend WithEvents ST_GST_Variable_RB As RadioButton
    Friend WithEvents ST_GST_Fixed_RB As RadioButton
    Friend WithEvents Help_TaxSetting_Button5 As Button
    Friend WithEvents Label56 As Label
    ''' <summary>
    ''' The five priority ComboBoxes are independent. Nothing here stops two of them from showing
    ''' the same value.
    ''' </summary>
    Friend WithEvents Tax5_Priority As ComboBox
    Friend WithEvents Tax4_Priority As ComboBox
    Friend WithEvents Tax3_Priority As ComboBox
    Friend WithEvents Tax2_Priority As ComboBox
    Friend WithEvents Tax1_Priority As ComboBox
    Friend WithEvents DTU_ALL_DataGridView As DataGridView
    Friend WithEvents MasterTaxDataGridView1 As DataGridView
    Friend WithEvents Tax5CB As ComboBox
    Friend WithEvents Tax4CB As ComboBox
    Friend WithEvents Tax3CB As ComboBox
    Friend WithEvents Tax2CB As ComboBox
    Friend WithEvents Tax1CB As ComboBox
    Friend WithEvents TaxSettingDataGridView As DataGridView
    Friend WithEvents CloseButton_TaxSetting As Button
    Friend WithEvents Save_Button_TaxSetting As Button
    ''' <summary>
    ''' Tax3_Variable is declared apart from the other four _Variable boxes, which has no effect.
    ''' Each is a separate field, so handling all five together takes an explicit array or list of
    ''' them.
    ''' </summary>
    Friend WithEvents Tax3_Variable As TextBox
    Friend WithEvents TempDataGridView1 As DataGridView
    Friend WithEvents AColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents BColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents Tax5_Variable As TextBox
    Friend WithEvents Tax5Percent As ComboBox
    Friend WithEvents Tax5ComboBox As ComboBox
    Friend WithEvents Tax4_Variable As TextBox
    Friend WithEvents Tax4Percent As ComboBox
    Friend WithEvents Tax4ComboBox As ComboBox
    Friend WithEvents Tax3Percent As ComboBox
    Friend WithEvents Tax3ComboBox As ComboBox
    Friend WithEvents Tax2_Variable As TextBox
    Friend WithEvents Tax2Percent As ComboBox
    Friend WithEvents Tax2ComboBox As ComboBox
    Friend WithEvents Tax1_Variable As TextBox
    Friend WithEvents Tax1Percent As ComboBox
    Friend WithEvents Tax1ComboBox As ComboBox
    Friend WithEvents PPSHOW_DataGridView As DataGridView
    Friend WithEvents De_BackGroundColorChg As GroupBox
    Friend WithEvents De_SaveBG_Button As Button
    Friend WithEvents De_User_WaitPrintSelect_CheckBox1 As CheckBox
    Friend WithEvents De_User_Printer_CheckBox As CheckBox
    Friend WithEvents De_Orientation_CB_User As ComboBox
    Friend WithEvents Label77 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents cboPrinter_User As ComboBox
    Friend WithEvents De_ItemGrid_ComboBox As ComboBox
    Friend WithEvents Label68 As Label
    Friend WithEvents De_TranMain_BG_ComboBox As ComboBox
    Friend WithEvents Sep_Save_Setting_CheckBox As CheckBox
    Friend WithEvents PrintText_GroupBox As GroupBox
    Friend WithEvents PTRT_Enable_CB As CheckBox
    Friend WithEvents PTRT_Help_TextBox As TextBox
    Friend WithEvents PTRT_Save As Button
    Friend WithEvents PTRT_DG As DataGridView
    Friend WithEvents PTRT_Name As DataGridViewTextBoxColumn
    Friend WithEvents PTRT_Details As DataGridViewTextBoxColumn
    Friend WithEvents PTRT_TextBox As TextBox
    Friend WithEvents PPInvGroupBox As GroupBox
    Friend WithEvents HelpInvFormat_ComboBox As ComboBox
    Friend WithEvents HelpInvFormat_TextBox As TextBox
    Friend WithEvents PPSave As Button
    Friend WithEvents PPTrn_TextBox As TextBox
    Friend WithEvents TrnPrefixPostDG As DataGridView
    ''' <summary>
    ''' PP_StartDate is a text column. DateTime.Parse reads day and month in the order of the
    ''' current culture, so the same stored text can give a different date on a machine with other
    ''' regional settings. ParseExact with a fixed format gives one result everywhere.
    ''' </summary>
    Friend WithEvents PP_StartDate As DataGridViewTextBoxColumn
    Friend WithEvents PP_PTxt As DataGridViewTextBoxColumn
    Friend WithEvents PP_Formula As DataGridViewTextBoxColumn
    Friend WithEvents PP_PostTxt As DataGridViewTextBoxColumn
    Friend WithEvents PP_PostFormula As DataGridViewTextBoxColumn
    Friend WithEvents Setting_Add02_TabPage As TabPage
    Friend WithEvents GroupBox15 As GroupBox
    Friend WithEvents CB_Show_DG As DataGridView
    Friend WithEvents CB_DG As DataGridView
    ''' <summary>
    ''' A combo box cell whose value is not in its column's Items raises the DataGridView DataError
    ''' event when the cell is shown. Values loaded into these columns must match an item exactly.
    ''' </summary>
    Friend WithEvents CB_Name_Fldname As DataGridViewComboBoxColumn
    Friend WithEvents CB_Name_ReadWrite As DataGridViewComboBoxColumn
    Friend WithEvents CB_Name_TransOrCommon As DataGridViewComboBoxColumn
    Friend WithEvents CB_Name_Trams As DataGridViewTextBoxColumn
    Friend WithEvents SaveItemComboButton As Button
    Friend WithEvents EnableTrans_CB As CheckBox
    Friend WithEvents OtherMainSetting_DataGridView As DataGridView
    Friend WithEvents TaxTabPage As TabPage
    Friend WithEvents CustomerSave_GroupBox As GroupBox
    Friend WithEvents Cust_IDNO As TextBox
    Friend WithEvents Cust_Trans_CB As ComboBox
    Friend WithEvents Cust_Value_DataGridView_Org As DataGridView
    Friend WithEvents VC_DB_Name As DataGridViewTextBoxColumn
    Friend WithEvents VC_Name As DataGridViewTextBoxColumn
    Friend WithEvents VC_Value As DataGridViewTextBoxColumn
    Friend WithEvents Setting_GroupBox1 As GroupBox
    Friend WithEvents VCSettingListBox As ListBox
    Friend WithEvents VCSettingDataGridView As DataGridView
    Friend WithEvents Cust_Value_DataGridView As DataGridView
    Friend WithEvents CDB_Name As DataGridViewTextBoxColumn
    Friend WithEvents CTran_Name As DataGridViewTextBoxColumn
    Friend WithEvents CValue As DataGridViewTextBoxColumn
    Friend WithEvents CPriority As DataGridViewTextBoxColumn
    Friend WithEvents Setting_DataGridView As DataGridView
    Friend WithEvents CloseSettingButton As Button
    Friend WithEvents SaveSettingButton As Button
    Friend WithEvents Set_Sub_LB As Label
    Friend WithEvents Set_Main_LB As Label
    Friend WithEvents HelpListBox_01 As ListBox
    Friend WithEvents HelpDataGridView As DataGridView
    Friend WithEvents ConTotalGroupBox8 As GroupBox
    Friend WithEvents GST_Tax_Consol_ListBox As ListBox
    Friend WithEvents GSTTaxCon_Close_Button5 As Button
    Friend WithEvents GST_Tax_Consol_DataGridView1 As DataGridView
    ''' <summary>
    ''' Cell values here are strings, and VB's + applied to two Strings concatenates, so "5" + "3"
    ''' is "53", not 8. An Object holding a String behaves the same under Option Strict Off, so
    ''' summing any of these columns needs each Value converted first.
    ''' </summary>
    Friend WithEvents Con_CGST_P As DataGridViewTextBoxColumn
    Friend WithEvents Con_CGST_Amt As DataGridViewTextBoxColumn
    Friend WithEvents Con_SGST_P As DataGridViewTextBoxColumn
    Friend WithEvents Con_SGST_Amt As DataGridViewTextBoxColumn
    Friend WithEvents Con_IGST_P As DataGridViewTextBoxColumn
    Friend WithEvents Con_IGST_Amt As DataGridViewTextBoxColumn
    Friend WithEvents Con_Cess_P As DataGridViewTextBoxColumn
    Friend WithEvents Con_Cess_Amt As DataGridViewTextBoxColumn
    Friend WithEvents Con_Taxable_Amt As DataGridViewTextBoxColumn
    Friend WithEvents Con_Gross_Amt As DataGridViewTextBoxColumn
    Friend WithEvents Con_TotalTax_Amt As DataGridViewTextBoxColumn
    Friend WithEvents Con_HSN As DataGridViewTextBoxColumn
    Friend WithEvents Con_Addl_Cess As DataGridViewTextBoxColumn
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents De_Address As System.Windows.Forms.TextBox
    Friend WithEvents JOBMaster_Tab As TabPage
    Friend WithEvents DemmGroupBox2 As GroupBox
    Friend WithEvents MPF_MainField As ListBox
    Friend WithEvents IMM_Main_01 As ListBox
    Friend WithEvents Label272 As Label
    Friend WithEvents DefaultVal_CB As ComboBox
    Friend WithEvents Main_Color_ListBox1 As ListBox
    Friend WithEvents De_Main_BEnd_ListBox As ListBox
    Friend WithEvents De_Main_BEnd_SettingDG As DataGridView
    Friend WithEvents Close_Button_De_Main_BEnd As Button
    Friend WithEvents Save_Button_De_Main_BEnd As Button
    Friend WithEvents De_Main_BEnd_DataGridView As DataGridView
    Friend WithEvents JobPrint_Tab As TabPage
    Friend WithEvents PrintSetup_GroupBox As GroupBox
    Friend WithEvents LandScape2_CheckBox As CheckBox
    Friend WithEvents RowLine_CB As CheckBox
    ''' <summary>
    ''' Start and end are typed into separate boxes, and nothing here keeps the start at or below
    ''' the end. A For loop from a larger start to a smaller end with the default Step 1 runs zero
    ''' times.
    ''' </summary>
    Friend WithEvents RowLineX_Start_tb As TextBox
    Friend WithEvents RowLineX_End_tb As TextBox
    Friend WithEvents LastPageSeperate_CheckBox As CheckBox
    Friend WithEvents SecondPageStarton_TB As TextBox
    Friend WithEvents SecondPageItemStart_CheckBox As CheckBox
    Friend WithEvents ItemWithRectangle_CheckBox As CheckBox
    Friend WithEvents Show_XML_Button As Button
    Friend WithEvents Saved_XML_File_CB As ComboBox
    ''' <summary>
    ''' The header, middle and footer boxes are separate fields declared beside their labels, and
    ''' Prn_Footer2_TB is declared further down. A field's position in the class has no bearing on
    ''' which box code reads.
    ''' </summary>
    Friend WithEvents Prn_Header1_TB As TextBox
    Friend WithEvents Label222 As Label
    Friend WithEvents Prn_Header2_TB As TextBox
    Friend WithEvents Label223 As Label
    Friend WithEvents Prn_Middle1_TB As TextBox
    Friend WithEvents Label220 As Label
    Friend WithEvents Prn_Middle2_TB As TextBox
    Friend WithEvents Label221 As Label
    Friend WithEvents Prn_Footer1_TB As TextBox
    Friend WithEvents Label219 As Label
    Friend WithEvents Print_TabControl As TabControl
    Friend WithEvents Print_TabPage1 As TabPage
    Friend WithEvents De_PrintSetup_Main_DataGridView1 As DataGridView
    ''' <summary>
    ''' The same Items rule holds for every combo box column in the print layout grids. A saved
    ''' layout whose value is missing from Items fails when its row is displayed.
    ''' </summary>
    Friend WithEvents De_Print_M_DG_Type As DataGridViewComboBoxColumn
    Friend WithEvents De_Print_M_DG_TextName As DataGridViewTextBoxColumn
    Friend WithEvents De_Print_M_DG_Method As DataGridViewComboBoxColumn
    Friend WithEvents De_Print_M_DG_Name As DataGridViewComboBoxColumn
    Friend WithEvents De_Print_M_DG_Rectangle As DataGridViewComboBoxColumn
    Friend WithEvents De_Print_M_DG_RsW_Data As DataGridViewComboBoxColumn
    Friend WithEvents De_Print_M_DG_All_Page_LastPage As DataGridViewComboBoxColumn
    Friend WithEvents De_Print_M_DG_PostFix As DataGridViewTextBoxColumn
    ''' <summary>
    ''' X, Y, Width and Height are text box columns, so layout numbers come back from edited cells
    ''' as strings.
    ''' </summary>
    Friend WithEvents De_Print_M_DG_X As DataGridViewTextBoxColumn
    Friend WithEvents De_Print_M_DG_Y As DataGridViewTextBoxColumn
    Friend WithEvents De_Print_M_DG_Width As DataGridViewTextBoxColumn
    Friend WithEvents De_Print_M_DG_Height As DataGridViewTextBoxColumn
    ''' <summary>
    ''' The positive-size rule for Font applies here too: a size of 0 or less read from this column
    ''' makes the Font constructor throw.
    ''' </summary>
    Friend WithEvents De_Print_M_DG_FontSize As DataGridViewTextBoxColumn
    Friend WithEvents De_Print_M_DG_Font As DataGridViewComboBoxColumn
    ''' <summary>
    ''' FontStyle is a flags enumeration with Regular 0, Bold 1, Italic 2, Underline 4 and Strikeout
    ''' 8. Bold with Underline is 5, and [Enum].Parse(GetType(FontStyle), "Bold, Underline") yields
    ''' that same value, so text in this column can stand for combined styles.
    ''' </summary>
    Friend WithEvents De_Print_M_DG_FontStyle As DataGridViewComboBoxColumn
    Friend WithEvents De_Print_M_DG_FontColor As DataGridViewComboBoxColumn
    Friend WithEvents De_Print_M_DG_BG_Color As DataGridViewComboBoxColumn
    Friend WithEvents De_Print_M_DG_Alignment As DataGridViewComboBoxColumn
    Friend WithEvents De_Print_M_DG_RowAdj As DataGridViewTextBoxColumn
    Friend WithEvents De_Area As DataGridViewComboBoxColumn
    Friend WithEvents De_Addl As DataGridViewTextBoxColumn
    Friend WithEvents De_Print_M_DG_SL As DataGridViewTextBoxColumn
    Friend WithEvents Print_VC_Details_ListBox As ListBox
    Friend WithEvents Print_DOC_Details_ListBox As ListBox
    Friend WithEvents Print_TabPage2 As TabPage
    ''' <summary>
    ''' The DC columns run from 01 to 05, but ADC and Mid run only from 01 to 04. A loop that builds
    ''' column names by number has to stop the ADC and Mid lookups at 04, because Cells with a name
    ''' that is not a column throws ArgumentException.
    ''' </summary>
    Friend WithEvents De_Itm_Pr_DataGridView As DataGridView
    Friend WithEvents De_Itm_Pr_PrintYesNo As DataGridViewComboBoxColumn
    Friend WithEvents De_Itm_Pr_MainName As DataGridViewTextBoxColumn
    Friend WithEvents De_Itm_Pr_Method As DataGridViewComboBoxColumn
    Friend WithEvents De_Itm_Pr_DataCalculate As DataGridViewComboBoxColumn
    Friend WithEvents De_Itm_Pr_Priority As DataGridViewTextBoxColumn
    Friend WithEvents De_Itm_Pr_Display As DataGridViewTextBoxColumn
    Friend WithEvents De_Itm_Pr_X As DataGridViewTextBoxColumn
    Friend WithEvents De_Itm_Pr_W As DataGridViewTextBoxColumn
    Friend WithEvents De_Itm_Pr_H As DataGridViewTextBoxColumn
    Friend WithEvents De_Itm_Pr_FontSize As DataGridViewTextBoxColumn
    Friend WithEvents De_Itm_Pr_FontName As DataGridViewComboBoxColumn
    Friend WithEvents De_Itm_Pr_FontStyle As DataGridViewComboBoxColumn
    Friend WithEvents De_Itm_Pr_FontColor As DataGridViewComboBoxColumn
    Friend WithEvents De_Itm_Pr_Alignment As DataGridViewComboBoxColumn
    Friend WithEvents De_Itm_Pr_PreText As DataGridViewTextBoxColumn
    Friend WithEvents De_Itm_Pr_DC_01 As DataGridViewComboBoxColumn
    Friend WithEvents De_Itm_Pr_ADC_01 As DataGridViewComboBoxColumn
    Friend WithEvents De_Itm_Pr_Mid_01 As DataGridViewTextBoxColumn
    Friend WithEvents De_Itm_Pr_DC_02 As DataGridViewComboBoxColumn
    Friend WithEvents De_Itm_Pr_ADC_02 As DataGridViewComboBoxColumn
    Friend WithEvents De_Itm_Pr_Mid_02 As DataGridViewTextBoxColumn
    Friend WithEvents De_Itm_Pr_DC_03 As DataGridViewComboBoxColumn
    Friend WithEvents De_Itm_Pr_ADC_03 As DataGridViewComboBoxColumn
    Friend WithEvents De_Itm_Pr_Mid_03 As DataGridViewTextBoxColumn
    Friend WithEvents De_Itm_Pr_DC_04 As DataGridViewComboBoxColumn
    Friend WithEvents De_Itm_Pr_ADC_04 As DataGridViewComboBoxColumn
    Friend WithEvents De_Itm_Pr_Mid_04 As DataGridViewTextBoxColumn
    Friend WithEvents De_Itm_Pr_DC_05 As DataGridViewComboBoxColumn
    Friend WithEvents De_Itm_Pr_PostText As DataGridViewTextBoxColumn
    Friend WithEvents Print_TabPage3 As TabPage
    Friend WithEvents De_Pr_VC_DataGridView1 As DataGridView
    Friend WithEvents De_Pr_VC_TitleMain As DataGridViewTextBoxColumn
    Friend WithEvents De_Pr_VC_Title As DataGridViewTextBoxColumn
    Friend WithEvents De_Pr_VC_DBName As DataGridViewTextBoxColumn
    Friend WithEvents De_Pr_VC_X As DataGridViewTextBoxColumn
    Friend WithEvents De_Pr_VC_Y As DataGridViewTextBoxColumn
    Friend WithEvents De_Pr_VC_W As DataGridViewTextBoxColumn
    Friend WithEvents De_Pr_VC_H As DataGridViewTextBoxColumn
    Friend WithEvents De_Pr_VC_FontSize As DataGridViewTextBoxColumn
    Friend WithEvents De_Pr_VC_FontName As DataGridViewComboBoxColumn
    Friend WithEvents De_Pr_VC_FontColor As DataGridViewComboBoxColumn
    Friend WithEvents De_Pr_VC_FontStyle As DataGridViewComboBoxColumn
    Friend WithEvents De_Pr_VC_BackColor As DataGridViewComboBoxColumn
    Friend WithEvents De_Pr_VC_Alignment As DataGridViewComboBoxColumn
    Friend WithEvents De_Pr_VC_Area As DataGridViewComboBoxColumn
    Friend WithEvents De_Pr_VC_PrintorNo As DataGridViewTextBoxColumn
    Friend WithEvents Prn_Footer2_TB As TextBox
    Friend WithEvents Label218 As Label
    Friend WithEvents Label175 As Label
    Friend WithEvents De_Footer_Start_TB As TextBox
    Friend WithEvents Show_Print_Format_Button As Button
    Friend WithEvents Label64 As Label
    ''' <summary>
    ''' If these offsets are used as coordinates on the PrintPage Graphics, its default PageUnit for
    ''' a printer is hundredths of an inch. A value of 50 would then move the output half an inch.
    ''' </summary>
    Friend WithEvents De_PrintSetup_Top As TextBox
    Friend WithEvents Label63 As Label
    Friend WithEvents De_PrintSetup_Left As TextBox
    Friend WithEvents Help_Print_Button5 As Button
    Friend WithEvents Insert_Button5 As Button
    Friend WithEvents Refresh_Button As Button
    Friend WithEvents Label46 As Label
    Friend WithEvents De_PrintFormat As ComboBox
    Friend WithEvents PrintSetup_SaveStart As Label
    Friend WithEvents Copy_PrintFormatLocal_Button As Button
    Friend WithEvents De_OnlineSetup_ComboBox1 As ComboBox
    Friend WithEvents DownloadButton5 As Button
    Friend WithEvents SaveOnlineButton5 As Button
    Friend WithEvents Label45 As Label
    Friend WithEvents De_Pr_StartRow As TextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents De_ItemPrint_IGap As TextBox
    Friend WithEvents ColorListView_CheckBox As CheckBox
    Friend WithEvents ListVisible_LB As Label
    Friend WithEvents Color_ListBox1 As ListBox
    Friend WithEvents De_PrintSetup_RetailCheckBox As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents De_PrintSetup_Total_Row_TB As TextBox
    Friend WithEvents De_PrintSetup_DG_Selected_LB As Label
    Friend WithEvents Max_Button1_PrintSetup As Button
    Friend WithEvents Label27 As Label
    Friend WithEvents De_Corp_PageCutoffRow As TextBox
    Friend WithEvents De_Add_Gap_LB As Label
    Friend WithEvents De_ItemPrint_Gap As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents De_ItemPrintStart_TB As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents De_Pr_Space01 As TextBox
    Friend WithEvents Close_Button_PrintSetup As Button
    Friend WithEvents Save_Button_PrintSetup As Button
    Friend WithEvents PrintSetup_DataGridView_Show As DataGridView
    Friend WithEvents PrintPageNo_LB As Label
    Friend WithEvents PrintCopy_LB As Label
    Friend WithEvents De_AdjBG_CheckBox As CheckBox
    Friend WithEvents PrintSetupFormat_DataGridView_Show As DataGridView
    ''' <summary>
    ''' These labels show only text set by code. A time placed in LoginTime is a formatted string,
    ''' so getting a DateTime back means parsing it with the same culture and format it was written
    ''' with.
    ''' </summary>
    Friend WithEvents LoginPanel1 As Panel
    Friend WithEvents FormListNo_LB As Label
    Friend WithEvents Current_Master As Label
    Friend WithEvents CategoryLB As Label
    Friend WithEvents SystemNo As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents LoginPersonName As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents LoginTime As Label
    ''' <summary>
    ''' ST_DBName is a combo box column, so its cell values must match its Items. ST_HVisible and
    ''' ST_FVisible are text columns and need the same string-to-Boolean care as De_It_Visible.
    ''' </summary>
    Friend WithEvents ST_DBName As DataGridViewComboBoxColumn
    Friend WithEvents ST_DisplayName As DataGridViewTextBoxColumn
    Friend WithEvents ST_Priority As DataGridViewTextBoxColumn
    Friend WithEvents ST_HVisible As DataGridViewTextBoxColumn
    Friend WithEvents ST_FVisible As DataGridViewTextBoxColumn
    Friend WithEvents ST_Width As DataGridViewTextBoxColumn
    Friend WithEvents De_Item_Main_Generator_Panel As Panel
    Friend WithEvents CBListBox_Panel As Panel
    Friend WithEvents CBListBox_Close_Lbl As Label
    Friend WithEvents CBListBox_LBox As ListBox
    Friend WithEvents CellMa As TextBox
    Friend WithEvents De_Item_Main_Generator_DG As DataGridView
    Friend WithEvents De_Item_Main_Generat_ListBox_DataType As ListBox
    Friend WithEvents De_Item_Main_Generat_ListBox As ListBox
    ''' <summary>
    ''' Declared as a Label. Its Text is set only by code, never typed by the user.
    ''' </summary>
    Friend WithEvents InterStateorLocal_TB As Label
    Friend WithEvents Stock_ViewGroupBox1 As GroupBox
    Friend WithEvents SVC_ItemStk_LB As Label
    Friend WithEvents SVC_Stk_LB As Label
    Friend WithEvents SVC_Select_Qty_LB As Label
    Friend WithEvents De_Stock_DataGridView As DataGridView
    Friend WithEvents Item_Details_ShowDG As DataGridView
    Friend WithEvents Temp3_DateTimePicker As DateTimePicker
    Friend WithEvents DE_VC_TabControl2 As TabControl
    Friend WithEvents TabPage16 As TabPage
    Friend WithEvents TabPage17 As TabPage
    Friend WithEvents Panel1 As Panel
    ''' <summary>
    ''' DateTimePicker1, Button1, TextBox1 and the other numbered controls below carry default
    ''' designer names. The names say nothing about their roles, which can only be learned from the
    ''' handlers that use them.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Button1 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents DocRef_Sort_Enable_CheckBox As CheckBox
    Friend WithEvents DecRefAdjHeight_CheckBox As CheckBox
    Friend WithEvents Help_ALL_CheckBox1 As CheckBox
    Friend WithEvents Ref_TextBox_CheckBox As CheckBox
    Friend WithEvents ReferenceHelp_CheckBox As CheckBox
    Friend WithEvents Ref_Help_ListBox As ListBox
    Friend WithEvents Limit_Ref_TextBox As TextBox
    Friend WithEvents Tran_Ref_Help_DataGridView As DataGridView
    Friend WithEvents Product_Close_Button As Button
    Friend WithEvents CustomerList_Close_Button As Button
    Friend WithEvents While_DataGrid As DataGridView
    Friend WithEvents TabPage11 As TabPage
    Friend WithEvents TabPage12 As TabPage
    Friend WithEvents TabPage13 As TabPage
    Friend WithEvents TabPage14 As TabPage
    Friend WithEvents TabPage15 As TabPage
    Friend WithEvents DeM_MDbName As DataGridViewComboBoxColumn
    Friend WithEvents DeM_MDisp_Value As DataGridViewTextBoxColumn
    Friend WithEvents DeM_MValue As DataGridViewTextBoxColumn
    Friend WithEvents DeM_MPriority As DataGridViewTextBoxColumn
    Friend WithEvents DeM_MVisible As DataGridViewTextBoxColumn
    Friend WithEvents DeM_MType As DataGridViewTextBoxColumn
    Friend WithEvents DeM_MDefault As DataGridViewTextBoxColumn
    Friend WithEvents DeM_HelpCell As DataGridViewTextBoxColumn
    Friend WithEvents DeM_Color As DataGridViewTextBoxColumn
    Friend WithEvents TabPage18 As TabPage
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents CountryTB As ComboBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Label23 As Label
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents Label38 As Label
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents ComboBox5 As ComboBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents Label40 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents Label44 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents Label48 As Label
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents Label54 As Label
    Friend WithEvents ComboBox6 As ComboBox
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents Label55 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents Label59 As Label
    Friend WithEvents TextBox18 As TextBox
    Friend WithEvents Label61 As Label
    Friend WithEvents ComboBox7 As ComboBox
    Friend WithEvents ComboBox8 As ComboBox
    Friend WithEvents Head_NO_Panel As Panel
    Friend WithEvents HeadCenter_Panel As Panel
    Friend WithEvents DocumentType_CB As ComboBox
    Friend WithEvents Label43 As Label
    Friend WithEvents Item_TabControl As TabControl
    Friend WithEvents Item_Main_TabPage As TabPage
    Friend WithEvents Item_Addl_TabPage As TabPage
    Friend WithEvents MFooter_Panel As Panel
    ''' <summary>
    ''' Declared as a Panel. It has no caption Text shown on screen the way a GroupBox has.
    ''' </summary>
    Friend WithEvents MenuGroupBox As Panel
    Friend WithEvents Total_TabControl As TabControl
    Friend WithEvents Total_TabPage_Total As TabPage
    Friend WithEvents Total_Main_DG As DataGridView
    Friend WithEvents Total_TabPage_Other As TabPage
    Friend WithEvents Total_Help_GroupBox As GroupBox
    ''' <summary>
    ''' There are seventeen Total_help_ TextBoxes and seventeen CheckBoxes, paired by suffix from 01
    ''' to 16 plus 022, and each is its own field rather than an array element. Code treating them
    ''' as a set builds each name, for example "Total_help_CB_" &amp; i.ToString("00"), and looks it
    ''' up with Controls.Find(name, True), which searches nested containers. The 022 pair falls
    ''' outside that numbered pattern.
    ''' </summary>
    Friend WithEvents Total_help_TB_022 As TextBox
    Friend WithEvents Total_help_CB_022 As CheckBox
    Friend WithEvents Total_help_TB_01 As TextBox
    Friend WithEvents Total_help_CB_01 As CheckBox
    Friend WithEvents Total_help_TB_13 As TextBox
    Friend WithEvents Total_help_CB_13 As CheckBox
    Friend WithEvents Total_help_TB_15 As TextBox
    Friend WithEvents Total_help_CB_15 As CheckBox
    Friend WithEvents Total_help_TB_16 As TextBox
    Friend WithEvents Total_help_TB_14 As TextBox
    Friend WithEvents Total_help_TB_12 As TextBox
    Friend WithEvents Total_help_TB_11 As TextBox
    Friend WithEvents Total_help_TB_10 As TextBox
    Friend WithEvents Total_help_TB_09 As TextBox
    Friend WithEvents Total_help_TB_08 As TextBox
    Friend WithEvents Total_help_TB_07 As TextBox
    Friend WithEvents Total_help_TB_06 As TextBox
    Friend WithEvents Total_help_TB_05 As TextBox
    Friend WithEvents Total_help_TB_04 As TextBox
    Friend WithEvents Total_help_TB_03 As TextBox
    Friend WithEvents Total_help_TB_02 As TextBox
    Friend WithEvents Total_help_CB_16 As CheckBox
    Friend WithEvents Total_help_CB_14 As CheckBox
    Friend WithEvents Total_help_CB_12 As CheckBox
    Friend WithEvents Total_help_CB_11 As CheckBox
    Friend WithEvents Total_help_CB_10 As CheckBox
    Friend WithEvents Total_help_CB_09 As CheckBox
    Friend WithEvents Total_help_CB_08 As CheckBox
    Friend WithEvents Total_help_CB_07 As CheckBox
    Friend WithEvents Total_help_CB_06 As CheckBox
    Friend WithEvents Total_help_CB_05 As CheckBox
    Friend WithEvents Total_help_CB_04 As CheckBox
    Friend WithEvents Total_help_CB_03 As CheckBox
    Friend WithEvents Enable_Total_Help_CB As CheckBox
    Friend WithEvents Total_help_CB_02 As CheckBox
    Friend WithEvents TG_Name As DataGridViewTextBoxColumn
    Friend WithEvents TG_PerName As DataGridViewTextBoxColumn
    Friend WithEvents TG_TotalAmt As DataGridViewTextBoxColumn
    Friend WithEvents TG_ADName As DataGridViewTextBoxColumn
    Friend WithEvents Transaction_Main_DG As DataGridView

#Region "decalration"
    ''' <summary>
    ''' Class-level Dim fields are Private, so other forms cannot reach them the way they can the
    ''' Friend controls. Each starts at its type's default: 0 for Integer, False for Boolean, (0, 0)
    ''' for Point, and Nothing for String.
    ''' </summary>
    Dim ActivateADD01 As Integer
    ''' <summary>
    ''' If these hold grid positions, the starting 0 is also the first valid row and column index.
    ''' The default therefore cannot be told apart from a real first-cell position.
    ''' </summary>
    Dim GCol As Integer
    ''' <summary>
    ''' GCol and GRow, currentcol and currentrow, and dgcol and dgrow are three separate pairs, and
    ''' writing one pair never updates the others. Because they are fields, a value set in one event
    ''' handler is still there in the next, for as long as the form instance lives.
    ''' </summary>
    Dim GRow As Integer
    ''' <summary>
    ''' VB identifiers ignore case, so currentrow and any CurrentRow declared in this class would be
    ''' the same name. A grid's own CurrentRow is a member of that DataGridView, and this Integer
    ''' does not follow it when the grid's current cell moves.
    ''' </summary>
    Dim currentrow As Integer
    Dim currentcol As Integer
    ''' <summary>
    ''' DataGridView events report -1 for the header row and the header column. An index stored here
    ''' from CellClick or HitTest can therefore be -1, and Rows(-1) or Cells(-1) then throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Dim dgcol As Integer
    Dim dgrow As Integer
#End Region

End Class
