' Declares one part of the partial eInvoice form, a Windows Forms Form: a set of Friend WithEvents
' fields for grid columns, text boxes, check boxes, combo boxes, buttons, group boxes, a label and
' a grid. Nothing here creates, positions or wires any control, so each field stays Nothing until
' it is assigned. Because every field is WithEvents, methods of the class can handle its events
' through Handles clauses. Because every field is Friend, any code in the same assembly can reach
' it.
Partial Class eInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These forty-one De_Tot_ fields are DataGridViewTextBoxColumn objects, not controls, so none
    ''' appears on screen until it has been added to some DataGridView's Columns collection.
    ''' Renaming one also breaks any Handles clause that names it.
    ''' </summary>
    Friend WithEvents De_Tot_Qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Basic As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_FC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Disc_1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Disc_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Disc_3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Adjust As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Disc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Total_Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Cgst As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Sgst As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Igst As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_ACess As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Cess As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_TotalCess As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Tax1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Tax2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Tax3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Tax4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Tax5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Total_GST_Tax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Total_Tax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents De_Tot_Recover_Amt As System.Windows.Forms.DataGridViewTextBoxColumn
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
    ''' The suffixes 031, 032 and 033 each group the same four members: an RNo text box, a
    ''' Priorty_TB text box, a Total_help_TB text box and a Total_help_CB check box. They are
    ''' declared in the order 031, 033, 032, and that order has no effect on behaviour.
    ''' </summary>
    Friend WithEvents RNo_031 As TextBox
    Friend WithEvents Priorty_TB_031 As TextBox
    Friend WithEvents Total_help_TB_031 As TextBox
    Friend WithEvents Total_help_CB_031 As CheckBox
    ''' <summary>
    ''' A currency combo box declared beside a currency-symbol text box; no link between the two
    ''' exists in these declarations.
    ''' </summary>
    Friend WithEvents extraCurrency_CB As ComboBox
    Friend WithEvents CurrencySymbol_TB As TextBox
    Friend WithEvents RNo_033 As TextBox
    Friend WithEvents Priorty_TB_033 As TextBox
    Friend WithEvents Total_help_TB_033 As TextBox
    Friend WithEvents Total_help_CB_033 As CheckBox
    Friend WithEvents RNo_032 As TextBox
    Friend WithEvents Priorty_TB_032 As TextBox
    Friend WithEvents Total_help_TB_032 As TextBox
    Friend WithEvents Total_help_CB_032 As CheckBox
    ''' <summary>
    ''' Declaring a button WithEvents only makes its Click event available to handlers; the
    ''' declaration gives the button no action.
    ''' </summary>
    Friend WithEvents DeleteLast_Transaction As Button
    Friend WithEvents OtherPrint_Group As GroupBox
    ''' <summary>
    ''' The exchange-value button, its rich text box, and the CurrencyAPI group box with its text
    ''' box and label are declared together, but nothing here places any of them inside that group
    ''' box.
    ''' </summary>
    Friend WithEvents Get_Exchange_Value As Button
    Friend WithEvents RTB_Exchanve_Value As RichTextBox
    Friend WithEvents CurrencyAPI As GroupBox
    Friend WithEvents CurrencyAPI_01_Txt As TextBox
    Friend WithEvents Label75 As Label
    ''' <summary>
    ''' Three check boxes whose Checked state nothing in these declarations reads.
    ''' </summary>
    Friend WithEvents De_Save_as_Text_CheckBox1 As CheckBox
    Friend WithEvents WithCustName_CB As CheckBox
    Friend WithEvents De_Save_Printer_TextFile_CheckBox As CheckBox
    ''' <summary>
    ''' The grid field is separate from the De_Tot_ columns above; nothing here adds any of those
    ''' columns to it.
    ''' </summary>
    Friend WithEvents All_Set_DataGridView As DataGridView
    ''' <summary>
    ''' Two In and two Out combo boxes, one Trans_Sub_Type and one Doc_Type on each side; their item
    ''' lists are not filled here.
    ''' </summary>
    Friend WithEvents In_Trans_Sub_Type_Cbx As ComboBox
    Friend WithEvents In_Doc_Type_Cbx As ComboBox
    Friend WithEvents Out_Trans_Sub_Type_Cbx As ComboBox
    Friend WithEvents Out_Doc_Type_Cbx As ComboBox
End Class
