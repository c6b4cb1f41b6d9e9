<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Manufacturer
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any method with a matching Handles clause receive this control's events, and
    ''' assigning a new instance to the field moves those handlers to the new object automatically.
    ''' </summary>
    Friend WithEvents Mat_Status_Btn As Button
    Friend WithEvents MLS_ItemCode_LB As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents MLS_Item_Name2_TB As TextBox
    Friend WithEvents MLS_Item_Name_TB As TextBox
    ''' <summary>
    ''' Grid fields hold Nothing until an instance is assigned, so reading rows or columns before
    ''' then throws NullReferenceException.
    ''' </summary>
    Friend WithEvents Material_Location_Status_DG As DataGridView
    Friend WithEvents Show_Material_Status_Btn As Button
    Friend WithEvents Recd_Process_No_LB As Label
    Friend WithEvents Cancel_DC_Btn As Button
    Friend WithEvents ChkM_DG As DataGridView
    ''' <summary>
    ''' Declaring columns as fields lets code reach each column directly instead of by index or name
    ''' lookup.
    ''' </summary>
    Friend WithEvents ChkM_Code As DataGridViewTextBoxColumn
    Friend WithEvents ChkM_Process As DataGridViewTextBoxColumn
    Friend WithEvents ChkM_MinusQty As DataGridViewTextBoxColumn
    Friend WithEvents ChkM_PlusQty As DataGridViewTextBoxColumn
    Friend WithEvents CopyToPlus As Button
    Friend WithEvents CopyToMinus As Button
    Friend WithEvents ChkM_List As ListBox
    Friend WithEvents Select_Other_Model_Template As Button
    Friend WithEvents Process_Model_DG As DataGridView
    Friend WithEvents Emp_New_Btn As Button
    Friend WithEvents Temp_DG_2 As DataGridView
    Friend WithEvents Process_Name_Listbox As ListBox
    Friend WithEvents OtherSet_Panel As Panel
    ''' <summary>
    ''' Friend scope lets other code in the same assembly read or replace these controls, not only
    ''' this form.
    ''' </summary>
    Friend WithEvents SJ_Check_Convert_2_Btn As Button

End Class
