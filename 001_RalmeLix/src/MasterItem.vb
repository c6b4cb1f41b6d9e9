' Declares the controls of the MasterItem Windows Forms window. These include tab pages, data
' grids and their columns, text and combo boxes, radio buttons, picture boxes and buttons, plus
' five private fields of barcode-named working state. Every control field is Friend WithEvents, so
' code elsewhere in the same assembly can read or replace it, and handlers bound with Handles
' follow whatever object the field currently holds. The Imports here apply to this source file
' only, and the Font alias makes a bare Font in this file mean System.Drawing.Font.
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json
Imports Font = System.Drawing.Font
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MasterItem
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Methods of MasterItem that name one of these WithEvents fields in a Handles clause are
    ''' attached to whatever control the field holds. Assigning a different control to the field
    ''' moves those handlers to the new object, and setting it to Nothing detaches them, so replace
    ''' these fields rather than mutating shared instances if handlers must follow.
    ''' </summary>
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    ''' <summary>
    ''' HSN2nd_TB, Field_2_TB, Field_3_TB and TariffNo are ComboBoxes despite their names, so read
    ''' their Text or SelectedItem, not TextBox-only members.
    ''' </summary>
    Friend WithEvents HSN2nd_TB As ComboBox
    Friend WithEvents Label_2ndHsn As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Lang_for_Font_Copy As TextBox
    Friend WithEvents HSN_DataGridView1 As DataGridView
    ''' <summary>
    ''' Each column field is the column object itself. Its Index keeps pointing at the same cells
    ''' when a user drags columns, because dragging changes DisplayIndex, not Index. So code that
    ''' reads Cells(HSN_Tax1.Index) stays correct after reordering, while a hard-coded number would
    ''' not.
    ''' </summary>
    Friend WithEvents HSN_Code As DataGridViewTextBoxColumn
    Friend WithEvents HSN_Tax1 As DataGridViewTextBoxColumn
    Friend WithEvents HSN_Tax2 As DataGridViewTextBoxColumn
    Friend WithEvents HSN_Tax3 As DataGridViewTextBoxColumn
    Friend WithEvents HSN_Tax4 As DataGridViewTextBoxColumn
    Friend WithEvents HSN_Tax5 As DataGridViewTextBoxColumn
    Friend WithEvents HSN_RefNo As DataGridViewTextBoxColumn
    Friend WithEvents Field_2_TB As ComboBox
    Friend WithEvents Save_Panel As Panel
    Friend WithEvents Delete_Btn As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Setting_Button As Button
    Friend WithEvents Tax_Button As Button
    Friend WithEvents HSN_Smart_CheckBox As CheckBox
    Friend WithEvents Multi_GroupBox As GroupBox
    ''' <summary>
    ''' ItemMultiField_DG's companion columns run from Mul_ItemCode to Mul_ClientID. All of them are
    ''' text columns, so prices such as Mul_MSP or Mul_MRP arrive as strings or Nothing and must be
    ''' parsed before any arithmetic.
    ''' </summary>
    Friend WithEvents ItemMultiField_DG As DataGridView
    Friend WithEvents Mul_ItemCode As DataGridViewTextBoxColumn
    Friend WithEvents Mul_ItemName As DataGridViewTextBoxColumn
    Friend WithEvents Mul_ItemNameLocalLanguage As DataGridViewTextBoxColumn
    Friend WithEvents Mul_ItemNameLocalLangEng As DataGridViewTextBoxColumn
    Friend WithEvents Mul_ItemBarcodeNo As DataGridViewTextBoxColumn
    Friend WithEvents Mul_Field1 As DataGridViewTextBoxColumn
    Friend WithEvents Mul_Field2 As DataGridViewTextBoxColumn
    Friend WithEvents Mul_MSP As DataGridViewTextBoxColumn
    Friend WithEvents Mul_MRP As DataGridViewTextBoxColumn
    Friend WithEvents Mul_SPrice01 As DataGridViewTextBoxColumn
    Friend WithEvents Mul_SPrice02 As DataGridViewTextBoxColumn
    Friend WithEvents Mul_SPrice03 As DataGridViewTextBoxColumn
    Friend WithEvents Mul_MultiCode As DataGridViewTextBoxColumn
    Friend WithEvents Mul_StockRemind As DataGridViewTextBoxColumn
    Friend WithEvents Mul_Warranty As DataGridViewTextBoxColumn
    Friend WithEvents Mul_UniqueKey As DataGridViewTextBoxColumn
    Friend WithEvents Mul_UniqueBarCode As DataGridViewTextBoxColumn
    Friend WithEvents Mul_No As DataGridViewTextBoxColumn
    Friend WithEvents Mul_ClientID As DataGridViewTextBoxColumn
    Friend WithEvents MultiProduct_Button As Button
    Friend WithEvents ProductMulti_CheckBox1 As CheckBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents HSN_Find_Button8 As Button
    Friend WithEvents UQC_ComboBox As ComboBox
    Friend WithEvents Field_3_TB As ComboBox
    Friend WithEvents TariffNo As ComboBox
    Friend WithEvents F1_TabStopCheckBox1 As CheckBox
    ''' <summary>
    ''' OpenStock_TB, StockRemind_TB and Warranty_TB are plain TextBoxes. Their Text is always a
    ''' string, possibly empty, so numeric use needs a parse that tolerates blank or non-numeric
    ''' input.
    ''' </summary>
    Friend WithEvents OpenStock_TB As TextBox
    Friend WithEvents NewDataGridView2 As DataGridView
    Friend WithEvents ClearCB_SRemind As CheckBox
    Friend WithEvents Label31 As Label
    Friend WithEvents StockRemind_TB As TextBox
    Friend WithEvents ClearCB_Wrt As CheckBox
    Friend WithEvents Label30 As Label
    Friend WithEvents Warranty_TB As TextBox
    Friend WithEvents ClearCB_F2 As CheckBox
    Friend WithEvents ClearCB_F1 As CheckBox
    Friend WithEvents EOFComboBox As ComboBox
    Friend WithEvents Label29 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Temp_ClientID_TextBox As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents IteamManipulationPanel1 As Panel
    Friend WithEvents Refresh_Button As Button
    Friend WithEvents Label32 As Label
    Friend WithEvents SearchFieldComboBox As ComboBox
    Friend WithEvents Search_TextBox As TextBox
    Friend WithEvents ItemManipulation_DataGridView1 As DataGridView
    ''' <summary>
    ''' OldCol_LB, OldRow_LB, EditedData_LB and OldData_LB are Labels. Anything kept in them is held
    ''' as text, so a row or column number read back from one must be converted to an Integer before
    ''' it can index ItemManipulation_DataGridView1.
    ''' </summary>
    Friend WithEvents OldCol_LB As Label
    Friend WithEvents OldRow_LB As Label
    Friend WithEvents EditedData_LB As Label
    Friend WithEvents OldData_LB As Label
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents Show_Pur_Data_BTn As Button
    Friend WithEvents PurchaseCheckBox As CheckBox
    Friend WithEvents BarcodeSetting_TabControl As TabControl
    Friend WithEvents Bar_AddL_TabPage As TabPage
    Friend WithEvents PurTran_CB As ComboBox
    Friend WithEvents Label58 As Label
    Friend WithEvents Add_DG As DataGridView
    Friend WithEvents AD_No As DataGridViewTextBoxColumn
    Friend WithEvents AD_Text As DataGridViewTextBoxColumn
    ''' <summary>
    ''' AD_Check is a DataGridViewCheckBoxColumn. A cell in a row whose box was never touched can
    ''' hold Nothing rather than False, so reading it with CBool directly on a blank value can fail.
    ''' Compare against True instead.
    ''' </summary>
    Friend WithEvents AD_Check As DataGridViewCheckBoxColumn
    Friend WithEvents Bar_Setting_TabPage As TabPage
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Save_XML_CheckBox As CheckBox
    Friend WithEvents Load_XML_File_Btn As Button
    Friend WithEvents Saved_XML_File_CB As ComboBox
    Friend WithEvents GroupBox_BarcodAutoSize As GroupBox
    Friend WithEvents BarcodeAutoSize_CheckBox As CheckBox
    Friend WithEvents SetFont_LB As Label
    Friend WithEvents BarCode_LB As Label
    Friend WithEvents BardcodeLBWidth_LB As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Def_FontSize_LB As Label
    Friend WithEvents BarcodeLabelWidth_TB As TextBox
    Friend WithEvents Label38 As Label
    Friend WithEvents bAR_tEXT_aLIGN_ComboBox1 As ComboBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents OTHERMETHOD_RadioButton1 As RadioButton
    Friend WithEvents Image_Method_RadioButton1 As RadioButton
    ''' <summary>
    ''' Text_Method_Print_CheckBox is a RadioButton, not a CheckBox, alongside
    ''' Image_Method_RadioButton1 and OTHERMETHOD_RadioButton1. Test its Checked property like the
    ''' other two.
    ''' </summary>
    Friend WithEvents Text_Method_Print_CheckBox As RadioButton
    Friend WithEvents bAR_GroupBox1 As GroupBox
    Friend WithEvents Label44 As Label
    Friend WithEvents Label43 As Label
    ''' <summary>
    ''' Page size is entered twice, in millimetres and in inches, through separate TextBoxes.
    ''' Converting between them uses 25.4 mm per inch: for example, 2 inches is 50.8 mm, and 38 mm
    ''' is about 1.496 inches.
    ''' </summary>
    Friend WithEvents Bar_P_Height_MM As TextBox
    Friend WithEvents Bar_P_Width_MM As TextBox
    Friend WithEvents Label42 As Label
    Friend WithEvents Bar_P_Height_Inch As TextBox
    Friend WithEvents Label40 As Label
    Friend WithEvents Bar_P_Width_Inch As TextBox
    Friend WithEvents Label45 As Label
    ''' <summary>
    ''' Copies per row, row adjust, column start and column adjust are free-text TextBoxes. Each
    ''' must be parsed to a number before use in layout arithmetic, and an empty box parses to
    ''' nothing usable.
    ''' </summary>
    Friend WithEvents Bar_Prt_No_Copy_Per_Row As TextBox
    Friend WithEvents Bar_Prt_Row_Adjust As TextBox
    Friend WithEvents Bar_Prt_Col_Start As TextBox
    Friend WithEvents Label48 As Label
    Friend WithEvents BarcodeCreator As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Bar_Prt_Col_Adjust As TextBox
    Friend WithEvents BarcodeFileNameCreate As Label
    Friend WithEvents Label47 As Label
    ''' <summary>
    ''' Barcode_PictureBox and picBarcode display images. Setting a PictureBox's Image to a new
    ''' bitmap does not dispose the bitmap it replaces, so the caller that created the old image
    ''' decides when to release it.
    ''' </summary>
    Friend WithEvents Barcode_PictureBox As PictureBox
    Friend WithEvents Bar_PrintView_Button8 As Button
    Friend WithEvents BAR_PRINTButton As Button
    Friend WithEvents Label39 As Label
    ''' <summary>
    ''' NoofCopies holds the copy count as text. A blank or zero value has to be handled by whatever
    ''' reads it before looping over copies.
    ''' </summary>
    Friend WithEvents NoofCopies As TextBox
    Friend WithEvents Save_Barcode_Setting As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents txtInput As TextBox
    Friend WithEvents SP3RadioButton3 As RadioButton
    Friend WithEvents picBarcode As PictureBox
    ''' <summary>
    ''' cboLength and cboSize are TextBoxes despite the combo-style prefix, so they have no Items or
    ''' SelectedIndex. Read their Text.
    ''' </summary>
    Friend WithEvents cboLength As TextBox
    Friend WithEvents SP2RadioButton2 As RadioButton
    Friend WithEvents cboSize As TextBox
    Friend WithEvents SP1RadioButton1 As RadioButton
    Friend WithEvents MSPorMRP As TextBox
    Friend WithEvents TestMa As Button
    Friend WithEvents MRPRadioButton As RadioButton
    Friend WithEvents MSPRadioButton As RadioButton
    Friend WithEvents txtDataToEncode As TextBox
    Friend WithEvents ItemBarcodeRadioButton As RadioButton
    Friend WithEvents ItemCodeRadioButton As RadioButton
    Friend WithEvents TxtBarcode As TextBox
    Friend WithEvents ImagePrintCB As CheckBox
    ''' <summary>
    ''' comboPaperSize and cboPrinter are ComboBoxes. Their selection can be empty (SelectedIndex of
    ''' -1) until an item is chosen, so SelectedItem may be Nothing.
    ''' </summary>
    Friend WithEvents comboPaperSize As ComboBox
    Friend WithEvents cboPrinter As ComboBox
    Friend WithEvents NoofPagePrintLabel As Label
    Friend WithEvents PrintSetup_DataGridView_Show As DataGridView
    Friend WithEvents De_PrintSetup_Main_DataGridView1 As DataGridView
    ''' <summary>
    ''' Several De_Print_M_DG columns are DataGridViewComboBoxColumns. A value placed in one of
    ''' their cells must match an entry in that column's Items or DataSource, otherwise the grid
    ''' raises its DataError event when the cell is formatted or displayed.
    ''' </summary>
    Friend WithEvents De_Print_M_DG_Type As DataGridViewComboBoxColumn
    Friend WithEvents De_Print_M_DG_TextName As DataGridViewTextBoxColumn
    Friend WithEvents De_Print_M_DG_Name As DataGridViewComboBoxColumn
    Friend WithEvents De_Print_M_DG_RsW_Data As DataGridViewComboBoxColumn
    Friend WithEvents De_Print_M_DG_All_Page_LastPage As DataGridViewComboBoxColumn
    Friend WithEvents De_Print_M_DG_PostFix As DataGridViewTextBoxColumn
    Friend WithEvents De_Print_M_DG_X As DataGridViewTextBoxColumn
    Friend WithEvents De_Print_M_DG_Y As DataGridViewTextBoxColumn
    Friend WithEvents De_Print_M_DG_Width As DataGridViewTextBoxColumn
    Friend WithEvents De_Print_M_DG_Height As DataGridViewTextBoxColumn
    ''' <summary>
    ''' De_Print_M_DG_Height_img and De_Print_M_DG_WidthImg are text columns like the X, Y, Width
    ''' and Height columns beside them. Their values are strings and need parsing before use as
    ''' sizes.
    ''' </summary>
    Friend WithEvents De_Print_M_DG_Height_img As DataGridViewTextBoxColumn
    Friend WithEvents De_Print_M_DG_WidthImg As DataGridViewTextBoxColumn
    Friend WithEvents De_Print_M_DG_FontSize As DataGridViewTextBoxColumn
    Friend WithEvents De_Print_M_DG_Font As DataGridViewComboBoxColumn
    Friend WithEvents De_Print_M_DG_FontStyle As DataGridViewComboBoxColumn
    Friend WithEvents De_Print_M_DG_FontColor As DataGridViewComboBoxColumn
    Friend WithEvents De_Print_M_DG_BG_Color As DataGridViewComboBoxColumn
    Friend WithEvents De_Print_M_DG_Alignment As DataGridViewComboBoxColumn
    Friend WithEvents De_Print_M_DG_RowAdj As DataGridViewTextBoxColumn
    Friend WithEvents De_Print_M_DG_SL As DataGridViewTextBoxColumn
    Friend WithEvents De_Print_M_DG_FileLocation As DataGridViewTextBoxColumn
    Friend WithEvents Viw_Button As Button
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents TabPage9 As TabPage
    Friend WithEvents TabPage10 As TabPage
    Friend WithEvents HSN_HelpGroupBox1 As GroupBox
    Friend WithEvents HSNorSAC_LB As Label
    Friend WithEvents HSNT_Original_DataGridView As DataGridView
    Friend WithEvents HSNT_DataGridView2 As DataGridView
    Friend WithEvents MM_SaveHSN As Button
    Friend WithEvents Label51 As Label
    ''' <summary>
    ''' MM_CGST, MM_SGST and MM_IGST are TextBoxes. Rates typed here are strings and must be
    ''' converted, with blank input considered, before they are compared or stored.
    ''' </summary>
    Friend WithEvents MM_IGST As TextBox
    Friend WithEvents Label50 As Label
    Friend WithEvents MM_SGST As TextBox
    Friend WithEvents Label49 As Label
    Friend WithEvents MM_CGST As TextBox
    Friend WithEvents CloseHsnButton8 As Button
    Friend WithEvents HSN_LB As Label
    Friend WithEvents Help_HSNText As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents Help_Hsn_SerName As TextBox
    ''' <summary>
    ''' HsnSac_DataGridView's companion columns run from KHSNorSAC to KConditon. All are text
    ''' columns, so the rate columns KCGST, KSGST, KIGST, KOther and KCESS hold strings, not
    ''' numbers.
    ''' </summary>
    Friend WithEvents HsnSac_DataGridView As DataGridView
    Friend WithEvents KHSNorSAC As DataGridViewTextBoxColumn
    Friend WithEvents KCode As DataGridViewTextBoxColumn
    Friend WithEvents KDesc As DataGridViewTextBoxColumn
    Friend WithEvents KCGST As DataGridViewTextBoxColumn
    Friend WithEvents KSGST As DataGridViewTextBoxColumn
    Friend WithEvents KIGST As DataGridViewTextBoxColumn
    Friend WithEvents KOther As DataGridViewTextBoxColumn
    Friend WithEvents KCESS As DataGridViewTextBoxColumn
    Friend WithEvents KConditon As DataGridViewTextBoxColumn
    Friend WithEvents HSN_Help_DataGridView1 As DataGridView
    Friend WithEvents Setting_GroupBox1 As GroupBox
    Friend WithEvents ListBox4 As ListBox
    Friend WithEvents BarCode_ListBox As ListBox
    Friend WithEvents Item_TabControl As TabControl
    Friend WithEvents ItemColTabPage As TabPage
    ''' <summary>
    ''' Setting_DataGridView's companion columns ST_Priority, ST_HVisible, ST_FVisible and ST_Width
    ''' are text columns. Priority, visibility flags and widths read from them are strings and need
    ''' conversion before they can drive ordering, Visible or Width.
    ''' </summary>
    Friend WithEvents Setting_DataGridView As DataGridView
    Friend WithEvents ST_DBName As DataGridViewTextBoxColumn
    Friend WithEvents ST_DisplayName As DataGridViewTextBoxColumn
    Friend WithEvents ST_Priority As DataGridViewTextBoxColumn
    Friend WithEvents ST_HVisible As DataGridViewTextBoxColumn
    Friend WithEvents ST_FVisible As DataGridViewTextBoxColumn
    Friend WithEvents ST_Width As DataGridViewTextBoxColumn
    Friend WithEvents ItemOtherTabPage As TabPage
    Friend WithEvents Label64 As Label
    Friend WithEvents Default2ndHsn_tb As TextBox
    Friend WithEvents Delete_Button_Enable As CheckBox
    Friend WithEvents Label63 As Label
    Friend WithEvents DefaultHsn_Ref As TextBox
    Friend WithEvents Label62 As Label
    Friend WithEvents DefaultHSN_TB As TextBox
    Friend WithEvents Add_TxtFile_Button As Button
    ''' <summary>
    ''' Rack_DG pairs RackNo with RackName, and both are text columns. Nothing in these declarations
    ''' forces RackNo values to be unique or numeric.
    ''' </summary>
    Friend WithEvents Rack_DG As DataGridView
    Friend WithEvents RackNo As DataGridViewTextBoxColumn
    Friend WithEvents RackName As DataGridViewTextBoxColumn
    Friend WithEvents Rack_Enable_CheckBox As CheckBox
    Friend WithEvents SearchProductNameAnyPart_CB As CheckBox
    Friend WithEvents Label55 As Label
    Friend WithEvents TextBox_AutoDigitBarcode As TextBox
    Friend WithEvents CheckBox_AutoDigitBarcode As CheckBox
    Friend WithEvents Label52 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Set_Category_Select_TB As TextBox
    Friend WithEvents Set_Brand_Select_TB As TextBox
    Friend WithEvents Login_CheckBox As CheckBox
    Friend WithEvents CloseSettingButton As Button
    Friend WithEvents SaveSettingButton As Button
    Friend WithEvents Set_Sub_LB As Label
    Friend WithEvents Set_Main_LB As Label
    Friend WithEvents HelpListBox_01 As ListBox
    Friend WithEvents HelpDataGridView As DataGridView
    Friend WithEvents PurGroupBox1 As GroupBox
    Friend WithEvents Setting_Pur_Prod_TB As TextBox
    Friend WithEvents Setting_Pur_Prod_ListBox As ListBox
    ''' <summary>
    ''' Setting_Pur_Prod_DG's columns BPP_Hide and BPP_Width are text columns too. Their values need
    ''' converting before they can be applied to another grid's column visibility or width.
    ''' </summary>
    Friend WithEvents Setting_Pur_Prod_DG As DataGridView
    Friend WithEvents BPP_ColName As DataGridViewTextBoxColumn
    Friend WithEvents BPP_DiplayName As DataGridViewTextBoxColumn
    Friend WithEvents BPP_Hide As DataGridViewTextBoxColumn
    Friend WithEvents BPP_Width As DataGridViewTextBoxColumn
    Friend WithEvents De_ControlButton As Button
    Friend WithEvents PrintButton As Button
    Friend WithEvents PrintPreviewButton As Button
    Friend WithEvents Tick_pur_Button As Button
    Friend WithEvents Close_Pur_Data_Btn As Button
    Friend WithEvents Label57 As Label
    Friend WithEvents PurNo_TB As TextBox
    Friend WithEvents Pur_Main_DG As DataGridView
    Friend WithEvents Pur_Manipulat_DG As DataGridView
    Friend WithEvents Purd_Copy As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Purd_Chcek is a checkbox column among text columns. As with AD_Check, an untouched cell can
    ''' hold Nothing, so test it by comparing with True.
    ''' </summary>
    Friend WithEvents Purd_Chcek As DataGridViewCheckBoxColumn
    Friend WithEvents Purd_internal As DataGridViewTextBoxColumn
    Friend WithEvents Purd_Product As DataGridViewTextBoxColumn
    Friend WithEvents Purd_Code As DataGridViewTextBoxColumn
    Friend WithEvents Purd_Barcode As DataGridViewTextBoxColumn
    Friend WithEvents Purd_Qty As DataGridViewTextBoxColumn
    Friend WithEvents Purd_MSP As DataGridViewTextBoxColumn
    Friend WithEvents Purd_MRP As DataGridViewTextBoxColumn
    Friend WithEvents Purd_SPrice01 As DataGridViewTextBoxColumn
    Friend WithEvents Purd_SPrice02 As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level declares a Private field. BINARY and BINVAL start as Nothing, and
    ''' CheckSumVal and BINARYLength start at 0, until code in MasterItem assigns them. They are
    ''' shared by every method of the class across all its partial parts.
    ''' </summary>
    Dim BINARY As String
    Dim CheckSumVal As Integer
    Dim BINVAL As String
    Dim BINARYLength As Integer
    ''' <summary>
    ''' bmpBarcode starts as Nothing. Code reading it must allow for that until a Bitmap has been
    ''' assigned.
    ''' </summary>
    Dim bmpBarcode As Bitmap

End Class
