' Declares part of a Windows Forms window class: it inherits Form and carries the
' designer-generated attribute. Its fields hold grids, buttons, panels, labels, a tab control, a
' timer and a list box, plus a few numeric working values and a reference to another instance of
' the same form type. Controls declared WithEvents can have their events bound with Handles
' clauses in any part of this partial class.
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Drawing.Drawing2D
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.Data.DataTable
Imports System.Runtime
Imports Microsoft.VisualBasic.CallType
Imports System.Drawing.Imaging
Imports QRCoder
Imports System.Drawing.Printing
Imports System.Drawing.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Book_Accounts
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The Drill2 grid comes with two buttons of its own, each declared WithEvents so its Click
    ''' event can be bound with a Handles clause.
    ''' </summary>
    Friend WithEvents Drill2_DG As DataGridView
    Friend WithEvents Drill2_Xls_Btn As Button
    Friend WithEvents Drill2_Copy_Btn As Button
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents TB_Acno As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Because the timer is WithEvents, its Tick event can be handled with a Handles clause.
    ''' </summary>
    Friend WithEvents Drill_Timer As Timer
    Friend WithEvents MenuGroupBox As Panel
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
    Friend WithEvents Balance_GroupBox As Panel
    Friend WithEvents Bottom_Panel As Panel
    Friend WithEvents BPBR_Setup_TAB_Control As TabControl
    Friend WithEvents Payment_Tabpage As TabPage
    Friend WithEvents TabPage18 As TabPage
    Friend WithEvents JBB_DataGridView As DataGridView
    Friend WithEvents JBB_Account_No As DataGridViewTextBoxColumn
    ''' <summary>
    ''' This is a combo box column, so its cells offer a list of choices rather than free text, next
    ''' to the plain text account number column.
    ''' </summary>
    Friend WithEvents JBB_Account_Name As DataGridViewComboBoxColumn
    Friend WithEvents FA_Salaction_LB As Label
    Friend WithEvents OB_2DecimalChange_Button As Button
    Friend WithEvents Jr_Pay_M_SLNo As DataGridViewTextBoxColumn
    Friend WithEvents Jr_Pay_M_Transaction As DataGridViewTextBoxColumn
    Friend WithEvents Jr_Pay_M_No As DataGridViewTextBoxColumn
    Friend WithEvents Jr_Pay_M_Dated As DataGridViewTextBoxColumn
    Friend WithEvents Jr_Pay_M_Amount As DataGridViewTextBoxColumn
    Friend WithEvents Jr_Pay_M_BalAmt As DataGridViewTextBoxColumn
    ''' <summary>
    ''' In a DataGridView button column, a click on a cell raises the grid's CellContentClick event
    ''' rather than a Button Click event.
    ''' </summary>
    Friend WithEvents Jr_Pay_M_Select As DataGridViewButtonColumn
    Friend WithEvents Jr_Pay_M_PayAmt As DataGridViewTextBoxColumn
    Friend WithEvents Jr_Pay_M_F_Year As DataGridViewTextBoxColumn
    Friend WithEvents Jr_Pay_M_Date_y_m_d As DataGridViewTextBoxColumn
    Friend WithEvents Jr_Pay_Details As DataGridViewTextBoxColumn
    Friend WithEvents ShowPaymentDetails_Btn As Button
    Friend WithEvents Bal_Account_Name As DataGridViewTextBoxColumn
    Friend WithEvents Bal_Amount As DataGridViewTextBoxColumn
    Friend WithEvents Bal_Amount_Actual As DataGridViewTextBoxColumn
    Friend WithEvents Bal_Account_1 As DataGridViewTextBoxColumn
    Friend WithEvents Bal_Account_2 As DataGridViewTextBoxColumn
    Friend WithEvents De_VideoButton As Button
    Friend WithEvents GoTo_Button As Button
    Friend WithEvents Goto_ListBox As ListBox

    ''' <summary>
    ''' These are class-level Double fields, so they start at 0 until something assigns them.
    ''' </summary>
    Dim OpenDrAmt As Double
    Dim OpenCrAmt As Double
    ''' <summary>
    ''' These Integer fields also default to 0, which is itself a valid row or column index, so 0
    ''' cannot signal "no position yet".
    ''' </summary>
    Dim currentrow As Integer
    Dim currentcol As Integer
    Dim dgcol As Integer
    Dim dgrow As Integer
    ''' <summary>
    ''' The field has the form's own type, but nothing here creates an instance, so it stays Nothing
    ''' until assigned.
    ''' </summary>
    Dim ZAccountBook As Book_Accounts

End Class
