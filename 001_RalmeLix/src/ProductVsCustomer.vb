' Declares the fields of a Windows Forms form: a tab control with fifteen pages, panels, labels,
' buttons, check boxes, text boxes, several grids with typed columns, a date picker, a list box, a
' rich text box and a tooltip, plus five private working fields. Every control field is Friend
' WithEvents, so code in the same assembly can reach it, and methods of the class can bind to its
' events with Handles clauses. The declarations here are storage only: no constructor, method or
' event handler appears among them.
Imports MySql.Data.MySqlClient
Imports System
Imports System.Drawing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProductVsCustomer
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields start as Nothing, and Handles clauses take effect once a control is
    ''' assigned; assigning a different control to the field moves those handlers onto it.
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
    ''' One ToolTip component can supply tips for many controls, each set through SetToolTip.
    ''' </summary>
    Friend WithEvents ToolTip_ALL As ToolTip
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Save_PVS As Button
    Friend WithEvents Cancel_RMSS As Button
    Friend WithEvents New_RMSS As Button
    Friend WithEvents RM_Setting_View As Button
    Friend WithEvents MonthStkControl_CBx As CheckBox
    Friend WithEvents PV_Panel As Panel
    ''' <summary>
    ''' The pv_ columns declared further down are typed fields of their own and belong to a grid
    ''' only once added to its Columns collection.
    ''' </summary>
    Friend WithEvents Pvc_DG As DataGridView
    Friend WithEvents Label51 As Label
    Friend WithEvents De_Name_TB As TextBox
    Friend WithEvents Cust_ID As TextBox
    Friend WithEvents All_ProductGroupBox2 As GroupBox
    Friend WithEvents ALL_ProductDataGridView As DataGridView
    Friend WithEvents ALL_Search_Text As TextBox
    Friend WithEvents CustListGroupBox2 As GroupBox
    Friend WithEvents HelpCVDataGridView As DataGridView
    Friend WithEvents CustomerList_Close_Button As Button
    Friend WithEvents Cust_DataGridView_Main As DataGridView
    Friend WithEvents Cust_DataGridView As DataGridView
    Friend WithEvents NewDataGridView2 As DataGridView
    Friend WithEvents OtherSet_Panel As Panel
    Friend WithEvents Search_CVNameAnyPart_CB As CheckBox
    Friend WithEvents De_RD_Customer As CheckBox
    Friend WithEvents Set_Main_LB As Label
    Friend WithEvents De_RD_Vendor As CheckBox
    Friend WithEvents pv_monthyear_dtp As DateTimePicker
    Friend WithEvents Setting_DC_GroupBox As GroupBox
    Friend WithEvents Equal_Item_Qty_Cbx As CheckBox
    Friend WithEvents SearchProductNameAnyPart_CB As CheckBox
    ''' <summary>
    ''' Eight text columns in two matching sets of four, IO_IN_ and IO_OUT_, each with Date, No,
    ''' Remark and Qty.
    ''' </summary>
    Friend WithEvents IO_IN_Date As DataGridViewTextBoxColumn
    Friend WithEvents IO_IN_No As DataGridViewTextBoxColumn
    Friend WithEvents IO_IN_Remark As DataGridViewTextBoxColumn
    Friend WithEvents IO_IN_Qty As DataGridViewTextBoxColumn
    Friend WithEvents IO_OUT_Date As DataGridViewTextBoxColumn
    Friend WithEvents IO_OUT_No As DataGridViewTextBoxColumn
    Friend WithEvents IO_OUT_Remark As DataGridViewTextBoxColumn
    Friend WithEvents IO_OUT_Qty As DataGridViewTextBoxColumn
    Friend WithEvents ListboxM As ListBox
    ''' <summary>
    ''' All twelve pv_ columns are text columns except two: pv_stockcontrol is a checkbox column
    ''' whose cells hold a Boolean-style value, and pv_view is a button column, whose clicks arrive
    ''' through the grid's CellContentClick event rather than any Click event on the column.
    ''' </summary>
    Friend WithEvents pv_priority As DataGridViewTextBoxColumn
    Friend WithEvents pv_product_code As DataGridViewTextBoxColumn
    Friend WithEvents pv_Description As DataGridViewTextBoxColumn
    Friend WithEvents pv_description2 As DataGridViewTextBoxColumn
    Friend WithEvents pv_mmyyyy As DataGridViewTextBoxColumn
    Friend WithEvents pv_stockcontrol As DataGridViewCheckBoxColumn
    Friend WithEvents pv_stockcontrolNo As DataGridViewTextBoxColumn
    Friend WithEvents pv_opening As DataGridViewTextBoxColumn
    Friend WithEvents pv_inward As DataGridViewTextBoxColumn
    Friend WithEvents pv_outward As DataGridViewTextBoxColumn
    Friend WithEvents pv_closing As DataGridViewTextBoxColumn
    Friend WithEvents pv_view As DataGridViewButtonColumn
    Friend WithEvents CloseProdutView_Btn As Button
    Friend WithEvents Help_Pv_Btn As Button
    Friend WithEvents Help_RichTextBox As RichTextBox

    ''' <summary>
    ''' Dim at class level makes these Private instance fields, reachable only inside this class.
    ''' Until they are assigned, VCName is Nothing, ActivateADD01 and OpeningStock are 0,
    ''' allowCoolMove is False and myCoolPoint is (0, 0).
    ''' </summary>
    Dim VCName As String
    Dim allowCoolMove As Boolean
    Dim myCoolPoint As Point
    Dim ActivateADD01 As Integer
    Dim OpeningStock As Double
End Class
