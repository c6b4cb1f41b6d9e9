' Declares the Report form's controls: panels, tab controls with their pages, grids and their
' typed columns, date pickers, combo, list and check boxes, buttons and a tooltip. It also
' declares private counters, layout constants and string arrays that hold form-level state. Every
' control field is Friend WithEvents, so event handlers bind to the field itself and follow
' whichever control is assigned to it at the time. The DesignerGenerated attribute tells the
' Windows Forms designer to treat the class as one it maintains. The non-control fields start with
' only the language defaults: zero, False, an empty Point, or Nothing for arrays.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Runtime.CompilerServices
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.VisualBasic.Devices
Imports Microsoft.Win32
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting
Imports EwayBill.Model

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Report
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend gives any code in the assembly read and write access to these references. WithEvents
    ''' turns each field into a property. Assigning a new control removes the Handles-bound handlers
    ''' from the old instance and attaches them to the new one, so swapping a control keeps its
    ''' events wired. Assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents Sale_Panel As Panel
    Friend WithEvents Re_Copy_Rpt_LB As Label
    Friend WithEvents Temp4_DateTimePicker As DateTimePicker
    ''' <summary>
    ''' A ComboBox reports SelectedIndex -1 and SelectedItem Nothing when no entry is picked, so any
    ''' read of this selection has to allow for that empty case.
    ''' </summary>
    Friend WithEvents RP_Report_Select_ComboBox As ComboBox
    Friend WithEvents Report_Control_GroupBox2 As GroupBox
    Friend WithEvents RP_Exp_XLSX_Mail As Button
    Friend WithEvents RP_Exp_XLSX As Button
    Friend WithEvents DeleteAllButton5 As Button
    ''' <summary>
    ''' RadioButtons uncheck each other automatically only when they share the same parent
    ''' container. Whether DayRadioButton2 and MonthRadioButton1 exclude each other depends on where
    ''' they are placed, not on these declarations.
    ''' </summary>
    Friend WithEvents DayRadioButton2 As RadioButton
    Friend WithEvents Button1 As Button
    Friend WithEvents MonthRadioButton1 As RadioButton
    Friend WithEvents PrintView_Btn As Button
    Friend WithEvents Print_Btn As Button
    Friend WithEvents RP_Filter_Button As Button
    Friend WithEvents RP_CopyButton As Button
    Friend WithEvents RP_GraphButton As Button
    Friend WithEvents RP_GridViewButton As Button
    Friend WithEvents RP_SettingButton As Button
    ''' <summary>
    ''' A DateTimePicker always holds a value, which defaults to the moment it was created. These
    ''' From and To pickers cannot be empty unless ShowCheckBox is turned on and the box is cleared.
    ''' Nothing in the declarations keeps From at or before To.
    ''' </summary>
    Friend WithEvents RP_To_DateTimePicker As DateTimePicker
    Friend WithEvents To_Label As Label
    Friend WithEvents RP_From_DateTimePicker As DateTimePicker
    Friend WithEvents From_Label As Label
    Friend WithEvents RP_Filter_GroupBox9 As GroupBox
    Friend WithEvents ThirdFilder_CBx As ComboBox
    Friend WithEvents Third_Filter As TextBox
    Friend WithEvents Third_CBx As CheckBox
    Friend WithEvents RP_ItemCode_TextBox As TextBox
    Friend WithEvents RP_ItemName_TextBox As TextBox
    Friend WithEvents RP_CVCode_TextBox As TextBox
    Friend WithEvents RP_CVName_TextBox As TextBox
    Friend WithEvents RP_ItemName_CheckBox As CheckBox
    Friend WithEvents RP_CVName_CheckBox As CheckBox
    ''' <summary>
    ''' TabPage1 through TabPage15 are fifteen separate page fields. Declaring them here does not
    ''' place them in TabControl1; a page belongs to whichever TabControl's TabPages collection it
    ''' is added to.
    ''' </summary>
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents TabPage9 As TabPage
    Friend WithEvents TabPage10 As TabPage
    Friend WithEvents TabPage11 As TabPage
    Friend WithEvents TabPage12 As TabPage
    Friend WithEvents TabPage13 As TabPage
    Friend WithEvents TabPage14 As TabPage
    Friend WithEvents TabPage15 As TabPage
    Friend WithEvents LoginPanel1 As Panel
    Friend WithEvents Save_Name_LB As Label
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
    ''' Each of these grids keeps its own rows and columns. Data shown in one does not appear in
    ''' another unless both are bound to the same DataSource.
    ''' </summary>
    Friend WithEvents RptPmt_DG_Show As DataGridView
    Friend WithEvents RP_2_ReportMainDataGridView As DataGridView
    Friend WithEvents RP_ReportMainDataGridView As DataGridView
    Friend WithEvents RP_ProductList_DataGridView As DataGridView
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TabControl2 As TabControl
    Friend WithEvents TabPage16 As TabPage
    Friend WithEvents Ld_2LedgerDatagridView_all As DataGridView
    Friend WithEvents RPt_Find_LBox As ListBox
    Friend WithEvents RPt_Find_TextBox As TextBox
    Friend WithEvents Scopy_Button As Button
    Friend WithEvents CVListboxMa As ListBox
    Friend WithEvents Ld_LedgerDatagridView_all As DataGridView
    Friend WithEvents Set_Return_CheckedListBox As CheckedListBox
    Friend WithEvents Set_Pur_CheckedListBox As CheckedListBox
    Friend WithEvents Set_Sale_CheckedListBox As CheckedListBox
    Friend WithEvents VC_DataGridView As DataGridView
    Friend WithEvents Sales_CheckedListBox As CheckedListBox
    Friend WithEvents TabPage17 As TabPage
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Save_GST_Btn As Button
    Friend WithEvents B2B_Inv_Amt_Round_0_CheckBox As CheckBox
    Friend WithEvents CustListGroupBox2 As GroupBox
    Friend WithEvents Cust_DataGridView As DataGridView
    Friend WithEvents CV_ListforAll_Tab As ListBox
    Friend WithEvents RP_TabControl4 As TabControl
    Friend WithEvents TabPage31 As TabPage
    Friend WithEvents RP_MainGroupBox3 As GroupBox
    Friend WithEvents Label136 As Label
    Friend WithEvents RP_PostFix_TB As TextBox
    Friend WithEvents RP_Prefix_TB As TextBox
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents RP_Vend_RadioButton As RadioButton
    Friend WithEvents RP_Cust_RadioButton As RadioButton
    Friend WithEvents ListBox3 As ListBox
    Friend WithEvents RP_ShowProductList_CB As CheckBox
    Friend WithEvents Label57 As Label
    Friend WithEvents RP_DateSelection_ComboBox As ComboBox
    Friend WithEvents RP_PreFormula_DataGridView2 As DataGridView
    Friend WithEvents RP_Pre_DBNameDataGridView As DataGridView
    Friend WithEvents RP_DummyPanel7 As Panel
    Friend WithEvents RP_SettingSavedDataGridView As DataGridView
    Friend WithEvents RP_CloseButton_Setting As Button
    Friend WithEvents RP_SaveButton_Setting As Button
    Friend WithEvents ListBox2 As ListBox
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents MDGV0001_DataGridView As DataGridView
    Friend WithEvents RP_Pre_DBandFormulaDataGridView3 As DataGridView
    ''' <summary>
    ''' Holding typed column fields lets code reach a column through the field rather than by name
    ''' string or index. Such a reference stays correct if columns are reordered, but it points to a
    ''' detached column if that column is removed from the grid.
    ''' </summary>
    Friend WithEvents RP_3_DBorFormula As DataGridViewTextBoxColumn
    Friend WithEvents RP_3_Priority As DataGridViewTextBoxColumn
    Friend WithEvents RP_3_Total As DataGridViewTextBoxColumn
    Friend WithEvents RP_3_Width As DataGridViewTextBoxColumn
    Friend WithEvents RP_3_VisibleName As DataGridViewTextBoxColumn
    Friend WithEvents RP_StarValue_TextBox As TextBox
    Friend WithEvents Label135 As Label
    Friend WithEvents MMData_ListBox As ListBox
    Friend WithEvents TabPage32 As TabPage
    Friend WithEvents Close_MailSet_Button4 As Button
    Friend WithEvents MailPanel As Panel
    Friend WithEvents close_Button As Button
    Friend WithEvents Label137 As Label
    Friend WithEvents AttachmentTextBox As TextBox
    Friend WithEvents TestButton As Button
    Friend WithEvents Label138 As Label
    Friend WithEvents MessageTextBox As TextBox
    Friend WithEvents Label139 As Label
    Friend WithEvents SubTextBox As TextBox
    Friend WithEvents Label140 As Label
    ''' <summary>
    ''' PortTextBox gives the port as free text. A TextBox does not limit input to digits, so the
    ''' string may be empty or non-numeric and has to be parsed before use as a number.
    ''' </summary>
    Friend WithEvents PortTextBox As TextBox
    Friend WithEvents Label141 As Label
    Friend WithEvents SMTPTextBox As TextBox
    Friend WithEvents Label142 As Label
    Friend WithEvents MailToTextBox As TextBox
    Friend WithEvents Label143 As Label
    Friend WithEvents PasswordTextBox As TextBox
    Friend WithEvents lll As Label
    Friend WithEvents MailFromTextbox As TextBox
    Friend WithEvents ViewMailSetup As CheckBox
    Friend WithEvents Mail_Setup_DataGridView As DataGridView
    Friend WithEvents Save_MainSetting_Button As Button
    Friend WithEvents Search_NameAnyPart_CB As CheckBox
    Friend WithEvents SearchProductNameAnyPart_CB As CheckBox
    Friend WithEvents Label151 As Label
    ''' <summary>
    ''' De_Visible_Limit_TextBox holds its value as a string. An empty or non-numeric entry cannot
    ''' be converted to a number without a parse that handles failure.
    ''' </summary>
    Friend WithEvents De_Visible_Limit_TextBox As TextBox
    Friend WithEvents Sum_of_Items_Qty_Only_CheckBox As CheckBox
    Friend WithEvents SumOfItemQtyandWgt_CheckBox As CheckBox
    Friend WithEvents RP_FreeProductList_CB As CheckBox
    Friend WithEvents Analysis_Save_Setting As Button
    Friend WithEvents Set_Any_Det_GroupBox11 As GroupBox
    Friend WithEvents Details_Any_DataGridView As DataGridView
    ''' <summary>
    ''' The Set_Any_Det_* columns follow the same six-part sequence as the Set_Any_Sum_* columns
    ''' below: Name, Header, Priority, Total, Width, Visible. That lets the detail and summary grids
    ''' be handled with matching column roles.
    ''' </summary>
    Friend WithEvents Set_Any_Det_Name As DataGridViewTextBoxColumn
    Friend WithEvents Set_Any_Det_Header As DataGridViewTextBoxColumn
    Friend WithEvents Set_Any_Det_Priority As DataGridViewTextBoxColumn
    Friend WithEvents Set_Any_Det_Total As DataGridViewTextBoxColumn
    Friend WithEvents Set_Any_Det_Width As DataGridViewTextBoxColumn
    Friend WithEvents Set_Any_Det_Visible As DataGridViewTextBoxColumn
    Friend WithEvents Set_Any_Sum_GroupBox11 As GroupBox
    Friend WithEvents Summary_Any_DataGridView As DataGridView
    Friend WithEvents Set_Any_Sum_Name As DataGridViewTextBoxColumn
    Friend WithEvents Set_Any_Sum_Header As DataGridViewTextBoxColumn
    Friend WithEvents Set_Any_Sum_Priority As DataGridViewTextBoxColumn
    Friend WithEvents Set_Any_Sum_Total As DataGridViewTextBoxColumn
    Friend WithEvents Set_Any_Sum_Width As DataGridViewTextBoxColumn
    Friend WithEvents Set_Any_Sum_Visible As DataGridViewTextBoxColumn
    Friend WithEvents ListBox_Summary As ListBox
    Friend WithEvents ListBox_Details As ListBox
    Friend WithEvents Main_Set_Any_DataGridView As DataGridView
    Friend WithEvents Querry_TextBox As TextBox
    Friend WithEvents ItemViewExecute_DG As DataGridView
    ''' <summary>
    ''' Three text columns for ItemViewExecute_DG. IV_FieldandViewName and IV_FieldName are distinct
    ''' columns, so a cell value set in one is not mirrored in the other.
    ''' </summary>
    Friend WithEvents IV_Priority As DataGridViewTextBoxColumn
    Friend WithEvents IV_FieldandViewName As DataGridViewTextBoxColumn
    Friend WithEvents IV_FieldName As DataGridViewTextBoxColumn
    Friend WithEvents ItemDataMaster_List As ListBox
    Friend WithEvents ItemDataMaster_Show_DG As DataGridView
    Friend WithEvents ItemDataMaster_DG As DataGridView
    Friend WithEvents Button5 As Button
    Friend WithEvents NRPT_ItemSetting_Formula_DG As DataGridView
    ''' <summary>
    ''' The NRF_* and NRD_* groups share four column roles: VisibleName, Priority, TotalYes and
    ''' Width. Their first columns differ: NRF_Formula in the formula grid and NRD_Data in the data
    ''' grid.
    ''' </summary>
    Friend WithEvents NRF_Formula As DataGridViewTextBoxColumn
    Friend WithEvents NRF_VisibleName As DataGridViewTextBoxColumn
    Friend WithEvents NRF_Priority As DataGridViewTextBoxColumn
    Friend WithEvents NRF_TotalYes As DataGridViewTextBoxColumn
    Friend WithEvents NRF_Width As DataGridViewTextBoxColumn
    Friend WithEvents NRPT_ItemSetting_Data_DG As DataGridView
    Friend WithEvents NRD_Data As DataGridViewTextBoxColumn
    Friend WithEvents NRD_VisibleName As DataGridViewTextBoxColumn
    Friend WithEvents NRD_Priority As DataGridViewTextBoxColumn
    Friend WithEvents NRD_TotalYes As DataGridViewTextBoxColumn
    Friend WithEvents NRD_Width As DataGridViewTextBoxColumn
    Friend WithEvents SaveItemSetting_Button As Button
    ''' <summary>
    ''' Tax1_CB, Tax2_CB and Tax3_CB are three independent combo boxes. A choice in one does not
    ''' restrict the others, so the same entry can be picked in more than one.
    ''' </summary>
    Friend WithEvents Tax3_CB As ComboBox
    Friend WithEvents Tax2_CB As ComboBox
    Friend WithEvents Tax1_CB As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents SaveGst_Setting_Button As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents Label31 As Label
    ''' <summary>
    ''' Unless its DropDownStyle is DropDownList, a ComboBox accepts typed text outside its items.
    ''' B2cl_Cutoff_Amount_CB.Text may therefore hold any string, including an empty one.
    ''' </summary>
    Friend WithEvents B2cl_Cutoff_Amount_CB As ComboBox
    Friend WithEvents Label30 As Label
    Friend WithEvents FromStateComboBox1 As ComboBox
    Friend WithEvents Gst_Inv_DataGridView As DataGridView
    Friend WithEvents Gst_Tran_Name As DataGridViewTextBoxColumn
    Friend WithEvents Gst_Prefix As DataGridViewTextBoxColumn
    ''' <summary>
    ''' RP_1_* holds four text columns plus two combo columns, RP_1_Align and RP_1_Format. The
    ''' RP_2_* group further down has the same shape, with RP_2_Formula in place of RP_1_ViewName.
    ''' </summary>
    Friend WithEvents RP_1_ViewName As DataGridViewTextBoxColumn
    Friend WithEvents RP_1_Priority As DataGridViewTextBoxColumn
    Friend WithEvents RP_1_Total As DataGridViewTextBoxColumn
    Friend WithEvents RP_1_Width As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A DataGridViewComboBoxColumn cell shows only values found in the column's Items or data
    ''' source. A stored value outside that list raises the grid's DataError event when the cell is
    ''' formatted.
    ''' </summary>
    Friend WithEvents RP_1_Align As DataGridViewComboBoxColumn
    Friend WithEvents RP_1_Format As DataGridViewComboBoxColumn
    Friend WithEvents Return_Pur_CheckedListBox As CheckedListBox
    Friend WithEvents Return_Sale_CheckedListBox As CheckedListBox
    Friend WithEvents PRS_Setting_GroupBox2 As GroupBox
    Friend WithEvents Third_Option_Main_TB As ComboBox
    Friend WithEvents Third_Option_Name_TB As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents HideStockZero_CB As CheckBox
    Friend WithEvents DisableFromDateControl_CB As CheckBox
    Friend WithEvents WithoutControlofFY_CB As CheckBox
    Friend WithEvents Custom_TextBox As TextBox
    Friend WithEvents PRSetting_Priority_DG As DataGridView
    ''' <summary>
    ''' The twelve Pr_* columns cover Priority, FieldName, DisplayName, Visible, Width, Total,
    ''' Filter, Align, Type, Sumof, Format and PrnWidth. All of them are text columns, including
    ''' Pr_Format.
    ''' </summary>
    Friend WithEvents Pr_Priority As DataGridViewTextBoxColumn
    Friend WithEvents Pr_FieldName As DataGridViewTextBoxColumn
    Friend WithEvents Pr_DisplayName As DataGridViewTextBoxColumn
    Friend WithEvents Pr_Visible As DataGridViewTextBoxColumn
    Friend WithEvents Pr_Width As DataGridViewTextBoxColumn
    Friend WithEvents Pr_Total As DataGridViewTextBoxColumn
    Friend WithEvents Pr_Filter As DataGridViewTextBoxColumn
    Friend WithEvents Pr_Align As DataGridViewTextBoxColumn
    Friend WithEvents Pr_Type As DataGridViewTextBoxColumn
    Friend WithEvents Pr_Sumof As DataGridViewTextBoxColumn
    Friend WithEvents Pr_Format As DataGridViewTextBoxColumn
    Friend WithEvents Pr_PrnWidth As DataGridViewTextBoxColumn
    Friend WithEvents WidthHeight_ReportPD_Btn As Button
    Friend WithEvents OrderBy_TextBox As TextBox
    Friend WithEvents Label56 As Label
    Friend WithEvents SeperatePrintout_ChBox As CheckBox
    Friend WithEvents PRSetting_DG As DataGridView
    ''' <summary>
    ''' The fifteen RPS_* columns hold the same roles as the Pr_* columns plus RPS_TableName,
    ''' RPS_LBoxName and RPS_LBoxNameOption. Unlike Pr_Format, RPS_Format is a combo column, so its
    ''' cells are limited to that column's list.
    ''' </summary>
    Friend WithEvents RPS_TableName As DataGridViewTextBoxColumn
    Friend WithEvents RPS_FieldName As DataGridViewTextBoxColumn
    Friend WithEvents RPS_DisplayName As DataGridViewTextBoxColumn
    Friend WithEvents RPS_Priority As DataGridViewTextBoxColumn
    Friend WithEvents RPS_Visible As DataGridViewTextBoxColumn
    Friend WithEvents RPS_Width As DataGridViewTextBoxColumn
    Friend WithEvents RPS_Total As DataGridViewTextBoxColumn
    Friend WithEvents RPS_Filter As DataGridViewTextBoxColumn
    Friend WithEvents RPS_Format As DataGridViewComboBoxColumn
    Friend WithEvents RPS_Align As DataGridViewTextBoxColumn
    Friend WithEvents RPS_Type As DataGridViewTextBoxColumn
    Friend WithEvents RPS_Sumof As DataGridViewTextBoxColumn
    Friend WithEvents RPS_PrnWidth As DataGridViewTextBoxColumn
    Friend WithEvents RPS_LBoxName As DataGridViewTextBoxColumn
    Friend WithEvents RPS_LBoxNameOption As DataGridViewTextBoxColumn
    Friend WithEvents FontNameComboBox As ComboBox
    Friend WithEvents Label117 As Label
    Friend WithEvents FontSizeComboBox As ComboBox
    Friend WithEvents De_FontSizeName_LB As Label
    Friend WithEvents GroupBox3 As GroupBox
    ''' <summary>
    ''' In a CheckedListBox, CheckedItems and SelectedItems are separate collections. An entry can
    ''' be highlighted without being checked, and the reverse is also possible.
    ''' </summary>
    Friend WithEvents PRS_Group_CheckedListBox As CheckedListBox
    Friend WithEvents PRSetting_TranList_CB As CheckedListBox
    Friend WithEvents Label217 As Label
    Friend WithEvents Remove_PRS_Btn As Button
    Friend WithEvents Label34 As Label
    Friend WithEvents PRSetting_Name_CB As ComboBox
    Friend WithEvents PRSetting_Dated_CB As ComboBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents PRSetting_Vend_RdBtn As RadioButton
    Friend WithEvents PRSetting_Cust_RdBtn As RadioButton
    Friend WithEvents Close_PRS_Btn As Button
    ''' <summary>
    ''' The InFilter_1, _2 and _3 sets each pair a ComboBox, a field-name Label and a CheckBox. Each
    ''' CheckBox starts unchecked.
    ''' </summary>
    Friend WithEvents InFilter_3_Cobox As ComboBox
    Friend WithEvents InFilter_2_Cobox As ComboBox
    Friend WithEvents InFilter_1_Cobox As ComboBox
    Friend WithEvents InFilter_3_FieldName_LB As Label
    Friend WithEvents InFilter_2_FieldName_LB As Label
    Friend WithEvents InFilter_1_FieldName_LB As Label
    Friend WithEvents InFilter_3_CheckBox As CheckBox
    Friend WithEvents InFilter_2_CheckBox As CheckBox
    Friend WithEvents InFilter_1_CheckBox As CheckBox
    Friend WithEvents Tab_GSTOther As TabControl
    Friend WithEvents TabPage33 As TabPage
    Friend WithEvents CSDG_FontName_CoBox As ComboBox
    Friend WithEvents Label52 As Label
    Friend WithEvents CSDG_Font_CoBox As ComboBox
    Friend WithEvents Label53 As Label
    Friend WithEvents ReportSame_Label As Label
    Friend WithEvents Save_PRS2_Button As Button
    Friend WithEvents CustomSetting_DG As DataGridView
    ''' <summary>
    ''' The twelve CSD_* columns make up CustomSetting_DG. CSD_Format, CSD_Align and CSD_Total are
    ''' combo columns, so their cells are limited to list values. The rest accept free text.
    ''' </summary>
    Friend WithEvents CSD_Title As DataGridViewTextBoxColumn
    Friend WithEvents CSD_Visible As DataGridViewTextBoxColumn
    Friend WithEvents CSD_C01 As DataGridViewTextBoxColumn
    Friend WithEvents CSD_Join_01 As DataGridViewTextBoxColumn
    Friend WithEvents CSD_C02 As DataGridViewTextBoxColumn
    Friend WithEvents CSD_Join_02 As DataGridViewTextBoxColumn
    Friend WithEvents CSD_C03 As DataGridViewTextBoxColumn
    Friend WithEvents CSD_Width As DataGridViewTextBoxColumn
    Friend WithEvents CSD_Format As DataGridViewComboBoxColumn
    Friend WithEvents CSD_Align As DataGridViewComboBoxColumn
    Friend WithEvents CSD_Total As DataGridViewComboBoxColumn
    Friend WithEvents CSD_PrtWidth As DataGridViewTextBoxColumn
    Friend WithEvents TabPage34 As TabPage
    Friend WithEvents CUPR_DG_CustView As DataGridView
    Friend WithEvents TabPage35 As TabPage
    Friend WithEvents CUPR_DG_View As DataGridView
    Friend WithEvents TabPage36 As TabPage
    Friend WithEvents CUPR_DG_Main As DataGridView
    ''' <summary>
    ''' Temp_Text_All_DateTimePicker, Temp3_DateTimePicker and Temp4_DateTimePicker are separate
    ''' controls, and changing the Value of one leaves the others unchanged.
    ''' </summary>
    Friend WithEvents Temp_Text_All_DateTimePicker As DateTimePicker
    Friend WithEvents Rpt_LoginName_ComboBox As ComboBox
    Friend WithEvents Label179 As Label
    Friend WithEvents NewDataGridView2 As DataGridView
    ''' <summary>
    ''' A single ToolTip component can carry text for many controls through SetToolTip. Each control
    ''' gets one string, and a later call for the same control replaces it.
    ''' </summary>
    Friend WithEvents ToolTip_ALL As ToolTip
    Friend WithEvents GST_TabControl As TabControl
    Friend WithEvents GSTR1_TabPage As TabPage
    Friend WithEvents GSTR_2_TabPage As TabPage
    Friend WithEvents JWMfg_GroupBox As GroupBox
    Friend WithEvents Close_JWMFG_Button As Button
    Friend WithEvents TabControl_JWMfg As TabControl
    Friend WithEvents TabPage48 As TabPage
    Friend WithEvents Mfg_JW_DataGridView As DataGridView
    Friend WithEvents TabPage49 As TabPage
    Friend WithEvents JW_Mfg_DataGridView As DataGridView
    Friend WithEvents TabPage50 As TabPage
    Friend WithEvents Button6 As Button
    Friend WithEvents ALL_Transaction_ListBox As ListBox
    Friend WithEvents MSCess As Label
    Friend WithEvents MCess As Label
    Friend WithEvents MTax2 As Label
    Friend WithEvents MTax1 As Label
    Friend WithEvents MTax3 As Label
    Friend WithEvents Temp3_DateTimePicker As DateTimePicker
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Hide_Hero_Priority As Button
    Friend WithEvents PRS_Hide_Hero_Priority_btn As Button
    Friend WithEvents Formula_ListBox As ListBox
    ''' <summary>
    ''' RP_2_* follows the same seven-column shape as RP_1_*. RP_2_Align and RP_2_Format are combo
    ''' columns bound by the same list rule.
    ''' </summary>
    Friend WithEvents RP_2_Formula As DataGridViewTextBoxColumn
    Friend WithEvents RP_2_VisibleName As DataGridViewTextBoxColumn
    Friend WithEvents RP_2_Priority As DataGridViewTextBoxColumn
    Friend WithEvents RP_2_Total As DataGridViewTextBoxColumn
    Friend WithEvents RP_2_Width As DataGridViewTextBoxColumn
    Friend WithEvents RP_2_Align As DataGridViewComboBoxColumn
    Friend WithEvents RP_2_Format As DataGridViewComboBoxColumn

    ''' <summary>
    ''' m_NextRow is a class-level Dim, which makes it Private. It starts at 0 and keeps its value
    ''' between calls for as long as the form instance exists.
    ''' </summary>
    Dim m_NextRow As Integer

    ''' <summary>
    ''' These constants fix a cell grid of 100 rows by 6 columns at 20 by 100 pixels. With NUM_ROWS
    ''' 100 and ROW_HGT 20 the total height is 2000 pixels, and with NUM_COLS 6 and COL_WID 100 the
    ''' total width is 600 pixels.
    ''' </summary>
    Const ROW_HGT As Integer = 20
    Const COL_WID As Integer = 100
    Const NUM_ROWS As Integer = 100
    Const NUM_COLS As Integer = 6

    ''' <summary>
    ''' X_INDENT and Y_INDENT are variables rather than constants. They start at 0 and can change at
    ''' runtime, while the sizes above are fixed when the program is built.
    ''' </summary>
    Dim X_INDENT As Integer
    Dim Y_INDENT As Integer
    ''' <summary>
    ''' m_Data is declared without bounds, so it is Nothing until it is sized with ReDim or
    ''' assigned. Indexing it or reading GetLength before then throws a NullReferenceException.
    ''' </summary>
    Dim m_Data(,) As Integer
    ''' <summary>
    ''' allowCoolMove starts as False, and myCoolPoint starts at Point.Empty, which is (0, 0).
    ''' </summary>
    Dim allowCoolMove As Boolean
    Dim myCoolPoint As Point
    Dim SearchItemNameIName As Integer
    ''' <summary>
    ''' These four string arrays are Nothing until assigned. Reading Length, indexing or looping
    ''' over them before that throws a NullReferenceException, so an empty array and an unassigned
    ''' one behave differently.
    ''' </summary>
    Dim B2B_Array() As String
    Dim B2CL_Array() As String
    Dim B2cs_Array() As String
    Dim G2_B2B_Array() As String

    ''' <summary>
    ''' AutoSlNo is an Integer that starts at 0 and holds its value for the lifetime of the form
    ''' instance.
    ''' </summary>
    Dim AutoSlNo As Integer

    ''' <summary>
    ''' PrintRow, PrintTotalRow, PrintPageNo and PrintMaxPage are form-level Integers starting at 0.
    ''' Because they live on the instance rather than in a method, any values left from an earlier
    ''' run remain until something resets them.
    ''' </summary>
    Dim PrintRow As Integer
    Dim PrintTotalRow As Integer
    Dim PrintPageNo As Integer
    Dim PrintMaxPage As Integer
    ''' <summary>
    ''' ActivateADD01 is an Integer with an initial value of 0.
    ''' </summary>
    Dim ActivateADD01 As Integer
End Class
