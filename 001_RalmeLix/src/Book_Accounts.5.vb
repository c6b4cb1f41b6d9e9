' Supports an accounting form's opening-balance totals and its journal or voucher entry, covering
' reset, numbering and save. Opening balances are summed from a grid and the smaller side is
' padded so both totals match. New and Save both get the journal number from NewNoJournalGet,
' which reads the current maximum from the database. Shared form state such as DrLock, CrLock,
' ControlList and the entry grids is set by NewRefresh and used elsewhere. Current_Master.Text
' chooses both the voucher layout and the database filter for numbering.
Imports MySql.Data.MySqlClient

Imports System.Math
Imports System.Security.Cryptography

Imports System.Data.SqlClient
Imports System.Data.OleDb

Partial Public Class Book_Accounts
    Inherits System.Windows.Forms.Form

#Region "FIXED DECLARATION"

#End Region


#Region "HEADER"
#End Region


#Region "FIXED PROCEDURE"

    ''' <summary>
    ''' Adds the difference to the smaller side so both totals show the same figure. For example, Dr
    ''' 500 and Cr 300 give Cr_Diff 200, Total_CR 500 and DR_Diff 0.
    ''' </summary>
    Private Sub Calculate_OB_Diff()
        Dim Total_DR As Double = 0.0
        Dim Total_CR As Double = 0.0

        Dim Cr_Diff As Double = 0.0
        Dim DR_Diff As Double = 0.0

        ' The loop stops one short of the last row, which skips the grid's trailing new-entry row
        ' when adding rows is enabled. Val turns blank or non-numeric cells into 0.
        For j As Integer = 0 To OB_MainDataGridView.Rows.Count - 2
            Total_DR = Total_DR + Val(OB_MainDataGridView.Rows(j).Cells(OB_MDG_AmountDr.Name).Value)
            Total_CR = Total_CR + Val(OB_MainDataGridView.Rows(j).Cells(OB_MDG_AmountCr.Name).Value)
        Next

        ' Equal totals fall to the Else branch, so both differences stay 0.
        If Total_CR > Total_DR Then
            DR_Diff = Total_CR - Total_DR
            Total_DR = Total_DR + DR_Diff
        Else
            Cr_Diff = Total_DR - Total_CR
            Total_CR = Cr_Diff + Total_CR
        End If

        OB_OpenDiff_Dr_LB.Text = DR_Diff
        OB_OpenDiff_Cr_LB.Text = Cr_Diff
        OB_TotalDr_LB.Text = Total_DR
        OB_TotalCr_LB.Text = Total_CR

    End Sub

    Private Sub NewButton_Click(sender As Object, e As EventArgs) Handles NewButton.Click
        NewRefresh(0)
    End Sub

    ''' <summary>
    ''' When way is 0 this is a fresh entry, so it gets a new number and today's dates and
    ''' ModifyButton is disabled. Any other value keeps the current number and dates and only clears
    ''' the grids and fields.
    ''' </summary>
    Private Sub NewRefresh(ByVal way As Integer)

        Jr_Pay_Panel5.Visible = False
        DrLock = 0
        CrLock = 0
        NewNoLB.Text = ""
        If way = 0 Then
            ModifyButton.Enabled = False
            JournalNo.Text = NewNoJournalGet()
            Jr_DateTimePicker.Value = Today
            Chq_DateTimePicker2.Value = Today
        End If

        Jr_Journal_DataGridView.Columns(Jr_AmtCrDr.Name).Visible = True
        Jr_Pay_Main_DataGridView2.Visible = True
        Jr_Pay_Save_DataGridView2.Visible = False
        De_CancelButton.Visible = False
        Jr_Journal_DataGridView.Rows.Clear()
        Jr_Pay_Main_DataGridView2.Rows.Clear()
        Jr_Pay_Save_DataGridView2.Rows.Clear()

        Jr_ChqNo_TB.Text = ""
        Jr_VC_Code_LB.Text = ""
        VC_NAME_LB.Text = ""
        Jr_BaseValue_LB.Text = "0"

        Free_Select_CkBox.Checked = False

        Balance_DataGridView.Rows.Clear()
        CalculateJr_Total()

        ' Only voucher masters get a fixed, disabled type box and two prefilled entry rows. For
        ' any other master the journal grid is left empty.
        If Current_Master.Text.Contains("Voucher") Then

            Jr_TypeComboBox.Items.Clear()
            Jr_TypeComboBox.Items.Add(Current_Master.Text)
            Jr_TypeComboBox.Text = Current_Master.Text
            Jr_TypeComboBox.Enabled = False

            If StrComp(Current_Master.Text, "Voucher-Cash-Payment") = 0 Then


                Label9.Text = "VCAP"
                DrLock = 1
                Jr_DetailsComboBox3.Text = ""
                ChqDateSameofVoucher_CB.Checked = True

            ElseIf StrComp(Current_Master.Text, "Voucher-Cash-Receipt") = 0 Then

                Label9.Text = "VCAR"
                Jr_DetailsComboBox3.Text = ""
                ChqDateSameofVoucher_CB.Checked = True

            ElseIf StrComp(Current_Master.Text, "Voucher-Bank-Payment") = 0 Then

                Label9.Text = "VBKP"
                DrLock = 1

            ElseIf StrComp(Current_Master.Text, "Voucher-Bank-Receipt") = 0 Then

                Label9.Text = "VBKR"


            ElseIf StrComp(Current_Master.Text, "Voucher-Bill-Receivable") = 0 Then

                Label9.Text = "VBLR"
                CrLock = 1
                ControlList = 1

            ElseIf StrComp(Current_Master.Text, "Voucher-Bill-Payable") = 0 Then

                Label9.Text = "VBLP"

            ElseIf StrComp(Current_Master.Text, "Voucher-Contra") = 0 Then

                Label9.Text = "VCNT"

            ElseIf StrComp(Current_Master.Text, "Voucher-Journal") = 0 Then
                DrLock = 0
                CrLock = 0

                Label9.Text = "VJNL"
            Else
                Label9.Text = "WELTARA"

            End If

            ' Cash and bank payments and bill receivable start with a Cr row and then a Dr row.
            ' Every other voucher starts with Dr and then Cr.
            Dim CrDrToggle As Integer = 1
            If StrComp(Current_Master.Text, "Voucher-Bank-Payment") = 0 Or StrComp(Current_Master.Text, "Voucher-Cash-Payment") = 0 Or StrComp(Current_Master.Text, "Voucher-Bill-Receivable") = 0 Then
                CrDrToggle = 0
            End If

            If CrDrToggle = 0 Then
                Jr_Journal_DataGridView.Rows.Add(1)
                Jr_Journal_DataGridView.Rows(0).Cells(0).Value = "Cr"
                Jr_Journal_DataGridView.Rows.Add(1)
                Jr_Journal_DataGridView.Rows(1).Cells(0).Value = "Dr"
            Else
                Jr_Journal_DataGridView.Rows.Add(1)
                Jr_Journal_DataGridView.Rows(0).Cells(0).Value = "Dr"
                Jr_Journal_DataGridView.Rows.Add(1)
                Jr_Journal_DataGridView.Rows(1).Cells(0).Value = "Cr"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns the highest No_ plus one among rows with the same transaction type, client, company
    ''' and financial year. For example, a stored maximum of 41 gives 42. It returns 1 when no row
    ''' comes back or the maximum is NULL. The result depends on Execute_Querry_With_Error filling
    ''' ALLDG_01_table.
    ''' </summary>
    Public Function NewNoJournalGet()

        Dim NewNo As Object = 1
        Dim aa As String
        Dim bb As String
        Dim cc As String
        Dim Dbase As String
        Dim transaction_main As String
        Dim wherecndtn As String
        Dim orderbycndtn As String

        Dbase = DataBaseName_Module
        transaction_main = emd_transaction_main_Module

        aa = " Select max(No_) as MaxDCNO from "
        bb = " Where  Transaction_1='" + Current_Master.Text + "' and clientID='" & ClientID_Module & "' and CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" + Financial_Year_Module + "' "
        cc = " "

        Dim ExecuteQ As String = aa + transaction_main + bb

        Execute_Querry_With_Error(Dbase, ExecuteQ, 1)
        Temp_DG.DataSource = (ALLDG_01_table)

        If Temp_DG.Rows.Count > 0 Then
            If Not IsDBNull(Temp_DG.Rows(0).Cells("MaxDCNO").Value) Then
                NewNo = Val(Temp_DG.Rows(0).Cells("MaxDCNO").Value) + 1
            End If
        End If

        NewNoJournalGet = NewNo

    End Function

#End Region

#Region "SAVE TRANSACTION"

    ''' <summary>
    ''' Every entry row except the trailing one must have an account number. Len of an empty cell
    ''' value is 0, so a blank cell blocks the save.
    ''' </summary>
    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click

        Dim okay As Integer = 1
        For m As Integer = 0 To Jr_Journal_DataGridView.Rows.Count - 2
            If Len(Jr_Journal_DataGridView.Rows(m).Cells(Jr_DGMain_ACNo2.Name).Value) = 0 Then
                okay = 0
            End If
        Next

        If okay = 0 Then
            MsgBox("Please Enter Missing Account Name !!!!! ")
        Else
            Dim m As String = Jr_DateTimePicker.Value.ToString("yyyy-MM-dd")
            ' Saving only goes ahead when the date check returns 1. Any other return value ends
            ' the click without a message here.
            Dim CheckDateValuesreturn As Integer = CheckDateWithinFinancialYear(m)

            If CheckDateValuesreturn = 1 Then
                ' The number is fetched again at save time unless ModifyButton is enabled. A
                ' number taken by another save since NewRefresh is then replaced by the current
                ' maximum plus one.
                If ModifyButton.Enabled = False Then
                    JournalNo.Text = NewNoJournalGet()
                End If
                Save_JournalMain()
                Save_JournalItem()
                ' Ledger rows are written only when TabPage4's caption is exactly "Voucher".
                If StrComp(TabPage4.Text, "Voucher") = 0 Then
                    Save_Journal_Ledger_Voucher()
                End If
                Dim ans As Integer
                ans = (MsgBox("Data Saved.  Want to Continue New " + Jr_TypeComboBox.Text, MsgBoxStyle.YesNo, 1))

                ' 6 is the value MsgBox returns for Yes, and it starts the New workflow for the
                ' next entry.
                If ans = 6 Then
                    NewButton.PerformClick()

                End If
            End If
        End If
    End Sub

#End Region



End Class
