' Loads, browses and cancels saved journal vouchers in an accounts form, and runs the
' payment-selection grid used by bill vouchers. The navigation buttons and the journal number
' field call LoadJournalPreviousNO, which runs LoadJournal. LoadJournal reads the header row,
' GetJournalItemMain_Data fills the entry and balance grids, and bill-type vouchers also get
' GetPaymentDetails. Each loader builds the same composite key from year, client, company, master
' and journal number, queries into the shared ALLDG_01_table and binds it to Temp_DG, so each
' loader must read Temp_DG before the next query replaces it. Cancelling deletes rows under that
' key from three tables.
Imports MySql.Data.MySqlClient
Imports System.Text.RegularExpressions 'compare text with wildcard

Imports System.Globalization 'DateTime.ParseExact
Imports System.Text
Imports System.Math
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Net.Mail

Imports System.Drawing.Printing


Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Partial Public Class Book_Accounts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clicking the select column toggles a row's pay amount between zero and a filled value, then
    ''' Calculate_BalPay recomputes the totals; clicks on other columns change no amounts.
    ''' </summary>
    Private Sub Jr_Pay_Main_DataGridView2_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Jr_Pay_Main_DataGridView2.CellContentClick
        currentrow = Jr_Pay_Main_DataGridView2.CurrentCell.RowIndex
        currentcol = Jr_Pay_Main_DataGridView2.CurrentCell.ColumnIndex

        ' In free-select mode the full row balance is paid whatever remains to allocate: a row
        ' with balance 500 gets 500 even if only 300 is left.
        If Free_Select_CkBox.Checked Then

            If StrComp(Jr_Pay_Main_DataGridView2.Columns(currentcol).Name, Jr_Pay_M_Select.Name) = 0 Then
                If Val(Jr_Pay_Main_DataGridView2.Rows(currentrow).Cells(Jr_Pay_M_PayAmt.Name).Value) = 0 Then
                    Jr_Pay_Main_DataGridView2.Rows(currentrow).Cells(Jr_Pay_M_PayAmt.Name).Value = Val(Jr_Pay_Main_DataGridView2.Rows(currentrow).Cells(Jr_Pay_M_BalAmt.Name).Value)
                Else
                    Jr_Pay_Main_DataGridView2.Rows(currentrow).Cells(Jr_Pay_M_PayAmt.Name).Value = 0
                End If
                Calculate_BalPay()
            End If

        Else

            ' Otherwise the fill is capped at the amount still left in Jr_BalValue_LB, so a row
            ' with balance 500 and 300 remaining gets 300.
            If StrComp(Jr_Pay_Main_DataGridView2.Columns(currentcol).Name, Jr_Pay_M_Select.Name) = 0 Then
                If Val(Jr_Pay_Main_DataGridView2.Rows(currentrow).Cells(Jr_Pay_M_PayAmt.Name).Value) = 0 Then
                    If Val(Jr_Pay_Main_DataGridView2.Rows(currentrow).Cells(Jr_Pay_M_BalAmt.Name).Value) < Val(Jr_BalValue_LB.Text) Then  ' BalPayAmt adjusted and < bal
                        Jr_Pay_Main_DataGridView2.Rows(currentrow).Cells(Jr_Pay_M_PayAmt.Name).Value = Val(Jr_Pay_Main_DataGridView2.Rows(currentrow).Cells(Jr_Pay_M_BalAmt.Name).Value)
                    Else
                        Jr_Pay_Main_DataGridView2.Rows(currentrow).Cells(Jr_Pay_M_PayAmt.Name).Value = Val(Jr_BalValue_LB.Text)  ' BalPayAmt adjusted and > bal
                    End If
                Else
                    ' A second click on a row that already holds an amount sets it back to zero,
                    ' so Calculate_BalPay frees that amount again.
                    Jr_Pay_Main_DataGridView2.Rows(currentrow).Cells(Jr_Pay_M_PayAmt.Name).Value = 0
                End If
                Calculate_BalPay()
            ElseIf StrComp(Jr_Pay_Main_DataGridView2.Columns(Jr_Pay_M_BalAmt.Name).Name, Jr_Pay_M_BalAmt.Name) = 0 Then
            End If

        End If

    End Sub

    Private Sub Previous_Button_Click(sender As System.Object, e As System.EventArgs) Handles Previous_Button.Click
        ' NewNoLB caches the next unused journal number from NewNoJournalGet; it is fetched only
        ' while the label still reads zero.
        If Val(NewNoLB.Text) = 0 Then NewNoLB.Text = NewNoJournalGet()
        JournalNo.Text = Val(JournalNo.Text) - 1
        ' Only numbers from 1 up to one below the next unused number are loaded; stepping past
        ' either end, for example from 14 to 15 when NewNoLB is 15, calls NewRefresh(0) instead.
        If Val(JournalNo.Text) > 0 And Val(JournalNo.Text) < Val(NewNoLB.Text) Then
            LoadJournalPreviousNO()
        Else
            NewRefresh(0)
        End If
    End Sub

    Private Sub Next_Button_Click(sender As System.Object, e As System.EventArgs) Handles Next_Button.Click
        If Val(NewNoLB.Text) = 0 Then NewNoLB.Text = NewNoJournalGet()
        ' Same bounds check as Previous_Button_Click, stepping forward by one.
        JournalNo.Text = Val(JournalNo.Text) + 1
        If Val(JournalNo.Text) > 0 And Val(JournalNo.Text) < Val(NewNoLB.Text) Then
            LoadJournalPreviousNO()
        Else
            NewRefresh(0)
        End If
    End Sub

    Private Sub LoadJournalPreviousNO()

        LoadJournal()

        Dim RowIdx As Integer

        RowIdx = 0
        BankNameLabelPrint.Text = ""
        Pay_TextBox.Text = ""
        ' Rows are scanned in order: the first row whose account number lies strictly between
        ' 21400 and 21500 gives the bank name and ends the scan, while each earlier row overwrites
        ' Pay_TextBox, so it ends with the last row before the bank line, or the last row if none
        ' matches.
        For Idx As Integer = 0 To Jr_Journal_DataGridView.Rows.Count - 1
            RowIdx = Idx
            If Val(Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_ACNo.Name).Value) > 21400 And Val(Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_ACNo.Name).Value) < 21500 Then
                BankNameLabelPrint.Text = Trim(Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_ACName.Name).Value)
                Exit For
            Else
                Pay_TextBox.Text = Trim(Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_ACName.Name).Value)
            End If

        Next

        Jr_Pay_Save_DataGridView2.Visible = True
        Jr_Pay_Save_DataGridView2.BringToFront()
        ShowPaymentDetails_Btn.Visible = False
        ' The payment-details button is offered only for the two voucher bill types, and only when
        ' the saved payment grid holds a single row.
        If StrComp(Jr_TypeComboBox.Text, "Voucher-Bill-Receivable") = 0 Or StrComp(Jr_TypeComboBox.Text, "Voucher-Bill-Payable") = 0 Then
            If Jr_Pay_Save_DataGridView2.RowCount = 1 Then
                ShowPaymentDetails_Btn.Visible = True
            End If
        End If

    End Sub

    Private Sub JournalNo_Leave(sender As Object, e As System.EventArgs) Handles JournalNo.Leave
        ' Leaving the number field reloads, so a typed number takes effect without the navigation
        ' buttons.
        LoadJournalPreviousNO()

    End Sub

    Private Sub JournalNo_TextChanged(sender As System.Object, e As System.EventArgs) Handles JournalNo.TextChanged


    End Sub
    Private Sub LoadJournal()

        Dim UniqueKey As String
        ' Parts are joined with "|-|"; Val drops leading zeros and trailing text, so "007" and
        ' "7x" both give 7 and load the same journal. GetPaymentDetails, GetJournalItemMain_Data
        ' and De_CancelButton_Click build the same key, so all four must stay in step.
        UniqueKey = Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(JournalNo.Text)

        Execute_Querry_With_Error(DataBaseName_Module, "Select * from " + emd_transaction_main_Module + " Where  Uniquekey='" + MySqlHelper.EscapeString(UniqueKey) + "'", 1)
        Temp_DG.DataSource = ALLDG_01_table
        Dim Flag As Integer
        Flag = 0
        ' The item loops below stop at Count - 2, treating the last grid row as the blank
        ' new-entry row; by the same reading, a count of 1 means no header matched.
        If Temp_DG.Rows.Count <> 1 Then
            Jr_DetailsComboBox3.Text = Trim(Temp_DG.Rows(0).Cells("OTNo_2").Value)
            Jr_ChqNo_TB.Text = Trim(Temp_DG.Rows(0).Cells("OTNo_1").Value)

            Jr_DateTimePicker.Value = Temp_DG.Rows(0).Cells("Dated").Value
            Chq_DateTimePicker2.Value = Temp_DG.Rows(0).Cells("Otdate_1").Value
            Jr_TypeComboBox.Text = Trim(Temp_DG.Rows(0).Cells("Name").Value)

            Flag = 1
        End If

        If Flag = 1 Then

            ModifyButton.Enabled = True

            ' Items load before the bill check, which relies on the type text just set from the
            ' header row.
            GetJournalItemMain_Data()
            If StrComp(Trim(Jr_TypeComboBox.Text), "Bill Receivable") = 0 Or StrComp(Trim(Jr_TypeComboBox.Text), "Bill Payable") = 0 Or StrComp(Jr_TypeComboBox.Text, "Voucher-Bill-Receivable") = 0 Or StrComp(Jr_TypeComboBox.Text, "Voucher-Bill-Payable") = 0 Then
                GetPaymentDetails()
                Jr_Pay_Main_DataGridView2.Visible = False
                Jr_Pay_Save_DataGridView2.Visible = True
                Jr_Journal_DataGridView.Columns(Jr_AmtCrDr.Name).Visible = False
            End If
            CalculateJr_Total()
            De_CancelButton.Visible = True


            ' If the entry grid holds only one row after loading, NewRefresh(2) runs.
            If Jr_Journal_DataGridView.Rows.Count = 1 Then
                NewRefresh(2)
            End If

        Else

            ' A missing journal resets the form through NewButton's click handler.
            MsgBox("Journal Not Available", , "Journal")
            NewButton.PerformClick()
        End If

    End Sub
    Private Sub GetPaymentDetails()

        Dim UniqueKey As String
        UniqueKey = Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(JournalNo.Text)

        ' Only ledger rows marked DRCR='BB' are read; they fill the saved-payment grid.
        Execute_Querry_With_Error(DataBaseName_Module, "Select * from " + " md_ledger " + " Where  Uniquekey='" + MySqlHelper.EscapeString(UniqueKey) + "' and DRCR='BB'", 1)

        Temp_DG.DataSource = ALLDG_01_table
        Dim RowIdx As Integer
        Dim s_ACID As String
        Dim Vch_no As String
        Dim Dated As Date = Today
        Jr_Pay_Save_DataGridView2.Rows.Clear()
        RowIdx = 0
        s_ACID = ""
        Vch_no = ""
        For RowIdx = 0 To Temp_DG.Rows.Count - 2
            Jr_Pay_Save_DataGridView2.Rows.Add(1)

            Dated = Temp_DG.Rows(RowIdx).Cells("Dated").Value
            ' The date is stored twice, as sortable yyyy-MM-dd text and in the current culture's
            ' short-date form for display.
            Jr_Pay_Save_DataGridView2.Rows(RowIdx).Cells(Jr_Pay_S_Dated.Name).Value = Dated.ToString("yyyy-MM-dd")
            Jr_Pay_Save_DataGridView2.Rows(RowIdx).Cells(Jr_Pay_S_DatedShort.Name).Value = Format(Dated, "short date")
            ' The "Transaction-" prefix is added only when absent, so stored values with or
            ' without it display alike.
            If Trim(Temp_DG.Rows(RowIdx).Cells("Transaction_1").Value).Contains("Transaction-") Then
                Jr_Pay_Save_DataGridView2.Rows(RowIdx).Cells(Jr_Pay_S_Transaction.Name).Value = Trim(Temp_DG.Rows(RowIdx).Cells("Transaction_1").Value)
            Else
                Jr_Pay_Save_DataGridView2.Rows(RowIdx).Cells(Jr_Pay_S_Transaction.Name).Value = "Transaction-" + Trim(Temp_DG.Rows(RowIdx).Cells("Transaction_1").Value)
            End If
            Jr_Pay_Save_DataGridView2.Rows(RowIdx).Cells(Jr_Pay_S_No.Name).Value = Val(Temp_DG.Rows(RowIdx).Cells("No_").Value)
            ' Amounts are shown negated, so a stored -250 shows as 250. Only the exact text "Bill
            ' Receivable" restores the stored sign below, so "Voucher-Bill-Receivable" still
            ' negates.
            Jr_Pay_Save_DataGridView2.Rows(RowIdx).Cells(Jr_Pay_S_PayAmount.Name).Value = Val(Temp_DG.Rows(RowIdx).Cells("Amount").Value) * -1

            Jr_Pay_Save_DataGridView2.Rows(RowIdx).Cells(Jr_Pay_S_Details.Name).Value = Trim(Temp_DG.Rows(RowIdx).Cells("Tran_Details").Value)
            If StrComp(Trim(Jr_TypeComboBox.Text), "Bill Receivable") = 0 Then
                Jr_Pay_Save_DataGridView2.Rows(RowIdx).Cells(Jr_Pay_S_PayAmount.Name).Value = Val(Temp_DG.Rows(RowIdx).Cells("Amount").Value)
            End If

        Next
        ' After a For loop RowIdx is one past the last index, so it is 0 only when the loop never
        ' ran because Temp_DG held one row; with two rows it ends at 1. The cancel button
        ' therefore appears only when payment rows were loaded.
        If RowIdx = 0 Then
            De_CancelButton.Visible = False

        Else
            De_CancelButton.Visible = True

        End If
        Jr_Pay_Panel5.Visible = True
        Remove_Selected_Button.Visible = False

    End Sub
    Private Sub GetJournalItemMain_Data()
        Dim UniqueKey As String
        UniqueKey = Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(JournalNo.Text)

        Execute_Querry_With_Error(DataBaseName_Module, "Select * from " + " md_Ledger_transaction_items " + " Where  Uniquekey='" + MySqlHelper.EscapeString(UniqueKey) + "'", 1)
        Temp_DG.DataSource = ALLDG_01_table
        Dim RowIdx As Integer
        Dim s_ACID As String
        Dim Vch_no As String
        ' Both grids are cleared together so each entry row lines up with the balance row added
        ' for it below.
        Jr_Journal_DataGridView.Rows.Clear()
        Balance_DataGridView.Rows.Clear()
        RowIdx = 0
        s_ACID = ""
        Vch_no = ""
        For RowIdx = 0 To Temp_DG.Rows.Count - 2

            Jr_Journal_DataGridView.Rows.Add(1)

            Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_DrCr.Name).Value = Trim(Temp_DG.Rows(RowIdx).Cells("NCode").Value)
            Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_ACName.Name).Value = Trim(Temp_DG.Rows(RowIdx).Cells("Name").Value)
            Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_ACNo.Name).Value = Val(Trim(Temp_DG.Rows(RowIdx).Cells("AddColumn1").Value))
            Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_ACNo2.Name).Value = Val(Trim(Temp_DG.Rows(RowIdx).Cells("AddColumn2").Value))
            Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_DebitAmount.Name).Value = Val(Trim(Temp_DG.Rows(RowIdx).Cells("SPrice01").Value))
            Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_CreditAmount.Name).Value = Val(Trim(Temp_DG.Rows(RowIdx).Cells("SPrice02").Value))
            Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_Narration.Name).Value = Trim(Temp_DG.Rows(RowIdx).Cells("Field2").Value)
            ' A narration stored as "0" is shown as empty.
            If StrComp(Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_Narration.Name).Value, "0") = 0 Then Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_Narration.Name).Value = ""

            ' Zero amounts show as blanks, and Jr_AmtCrDr takes the nonzero side; if both sides
            ' are nonzero the credit amount wins because it is written second.
            If Val(Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_DebitAmount.Name).Value) = 0 Then
                Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_DebitAmount.Name).Value = ""
            Else
                Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_AmtCrDr.Name).Value = Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_DebitAmount.Name).Value
            End If
            If Val(Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_CreditAmount.Name).Value) = 0 Then
                Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_CreditAmount.Name).Value = ""
            Else
                Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_AmtCrDr.Name).Value = Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_CreditAmount.Name).Value
            End If
            Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_Amount.Name).Value = Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_AmtCrDr.Name).Value
            ' Each balance row holds the account name, the ToGetBalance result for the account
            ' number, an empty cell and both account numbers.
            Balance_DataGridView.Rows.Add(Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_ACName.Name).Value, ToGetBalance(Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_ACNo.Name).Value), "", Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_ACNo.Name).Value, Jr_Journal_DataGridView.Rows(RowIdx).Cells(Jr_DGMain_ACNo2.Name).Value)


        Next

    End Sub
    Private Sub Jr_JustTotal_LB_Click(sender As Object, e As System.EventArgs) Handles Jr_JustTotal_LB.Click

    End Sub

    Private Sub Jr_JustTotal_LB_Enter(sender As Object, e As System.EventArgs) Handles Jr_JustTotal_LB.Enter
        ' Entering the total label hides the payment panel.
        Jr_Pay_Panel5.Visible = False
    End Sub

    Private Sub Jr_JustTotal_LB_TextChanged(sender As System.Object, e As System.EventArgs) Handles Jr_JustTotal_LB.TextChanged
        ' Save is offered only while the cancel button is hidden and the label reads exactly
        ' "Total"; any other text turns the label red and hides Save.
        If De_CancelButton.Visible = False Then
            If StrComp(Jr_JustTotal_LB.Text, "Total") = 0 Then
                SaveButton.Visible = True
                Jr_JustTotal_LB.BackColor = Color.Black
            Else
                SaveButton.Visible = False
                Jr_JustTotal_LB.BackColor = Color.Red
            End If

        Else
            SaveButton.Visible = False
        End If
    End Sub

    Private Sub De_CancelButton_Click(sender As System.Object, e As System.EventArgs) Handles De_CancelButton.Click

        Dim N As Integer

        ' MsgBox returns 6 for Yes. A No at the first prompt skips the second, and both answers
        ' must be Yes before anything is deleted.
        N = MsgBox("Cancel This Journal No. " + JournalNo.Text, vbYesNo)
        If N = 6 Then
            N = MsgBox("Are you Sure ! Cancel This Journal No. " + JournalNo.Text, vbYesNo)
        End If

        If N = 6 Then
            Dim QS_UniqueKey As String
            Dim Master_type As String

            QS_UniqueKey = Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(JournalNo.Text)

            Master_type = Current_Master.Text
            ' Header, ledger and item rows are all removed by the same key, each in its own
            ' statement.
            QueryShowErrorMsg(DataBaseName_Module, "Delete  from  " + emd_transaction_main_Module + " Where Uniquekey='" + MySqlHelper.EscapeString(QS_UniqueKey) + "'")

            QS_UniqueKey = Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(JournalNo.Text)

            QueryShowErrorMsg(DataBaseName_Module, "Delete  from  " + "md_ledger Where Uniquekey='" + MySqlHelper.EscapeString(QS_UniqueKey) + "'")

            QueryShowErrorMsg(DataBaseName_Module, "Delete  from  " + "md_Ledger_transaction_items Where Uniquekey='" + MySqlHelper.EscapeString(QS_UniqueKey) + "'")
            MsgBox("Data Cancelled")
            ' NewButton's handler resets the form after the deletion.
            NewButton.PerformClick()

        End If
    End Sub

    Private Sub Jr_DateTimePicker_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Jr_DateTimePicker.ValueChanged
        ' With the checkbox ticked, the cheque date follows the voucher date on every change.
        If ChqDateSameofVoucher_CB.Checked Then Chq_DateTimePicker2.Value = Jr_DateTimePicker.Value
    End Sub

    Private Sub Ld_ViewDate_From_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Ld_ViewDate_From.ValueChanged
        LD_ViewDate_Change()
    End Sub

    Private Sub Ld_ViewDate_To_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Ld_ViewDate_To.ValueChanged
        LD_ViewDate_Change()
    End Sub
    Private Sub LD_ViewDate_Change()

        ' The range is widened by one day each way, from-date back and to-date forward, and
        ' written as yyyy-MM-dd text.
        LD_FY_End_To_1.Text = Ld_ViewDate_To.Value.AddDays(+1).ToString("yyyy-MM-dd")
        LD_FY_Start_From_1.Text = Ld_ViewDate_From.Value.AddDays(-1).ToString("yyyy-MM-dd")
        Dim Date1 As Date
        Dim Date2 As Date
        ' LD_FY_Start text is converted to a date using the current culture. The label then gets
        ' the day count from that start to the from-date: 10 when the from-date is ten days later,
        ' negative when it is earlier.
        Date1 = LD_FY_Start.Text
        Date2 = (Ld_ViewDate_From.Value.ToString("yyyy-MM-dd"))

        Ld_Diff_Fd_StdDt_LD.Text = DateDiff(DateInterval.Day, Date1, Date2)
    End Sub
    Private Sub ControlListExecute()

        ' Both locks reset each time the voucher type is applied.
        DrLock = 0
        CrLock = 0
        Jr_Show_Payment_button.Visible = False
        Jr_All_OutStanding_Button.Visible = False
        ' Each type family sets a ControlList code, clears the entry grid and picks a tab colour.
        ' The codes are 1 for receivable bills, 2 for payable bills, 3 for bank or cash books and
        ' payments, 4 for journals and 33 for receipts; unknown text leaves ControlList and the
        ' grid untouched.
        If StrComp(Jr_TypeComboBox.Text, "Bill Receivable") = 0 Or StrComp(Jr_TypeComboBox.Text, "Voucher-Bill-Receivable") = 0 Then
            Jr_Journal_DataGridView.Rows.Clear()
            ControlList = 1
            Jr_Show_Payment_button.Visible = True
            Jr_All_OutStanding_Button.Visible = True
            TabPage4.BackColor = Color.SeaShell
        ElseIf StrComp(Jr_TypeComboBox.Text, "Bill Payable") = 0 Or StrComp(Jr_TypeComboBox.Text, "Voucher-Bill-Payable") = 0 Then
            Jr_Journal_DataGridView.Rows.Clear()
            ControlList = 2
            Jr_Show_Payment_button.Visible = True
            Jr_All_OutStanding_Button.Visible = True
            TabPage4.BackColor = Color.Azure
        ElseIf StrComp(Jr_TypeComboBox.Text, "Bank Book") = 0 Or StrComp(Jr_TypeComboBox.Text, "Cash Book") = 0 Or StrComp(Jr_TypeComboBox.Text, "Voucher-Bank-Payment") = 0 Or StrComp(Jr_TypeComboBox.Text, "Voucher-Cash-Payment") = 0 Then
            Jr_Journal_DataGridView.Rows.Clear()
            ControlList = 3
            Balance_DataGridView.BringToFront()
            TabPage4.BackColor = Color.Lavender
            If StrComp(Jr_TypeComboBox.Text, "Cash Book") = 0 Or StrComp(Jr_TypeComboBox.Text, "Voucher-Cash-Payment") = 0 Then TabPage4.BackColor = Color.Bisque
        ElseIf StrComp(Jr_TypeComboBox.Text, "Journal") = 0 Or StrComp(Jr_TypeComboBox.Text, "Voucher-Journal") = 0 Then
            Jr_Journal_DataGridView.Rows.Clear()
            ControlList = 4
            TabPage4.BackColor = Color.MistyRose
        ElseIf StrComp(Jr_TypeComboBox.Text, "Voucher-Bank-Receipt") = 0 Or StrComp(Jr_TypeComboBox.Text, "Voucher-Cash-Receipt") = 0 Then
            Jr_Journal_DataGridView.Rows.Clear()
            ControlList = 33
            Balance_DataGridView.BringToFront()
            TabPage4.BackColor = Color.Ivory
            If StrComp(Jr_TypeComboBox.Text, "Voucher-Cash-Receipt") = 0 Then TabPage4.BackColor = Color.Bisque
        Else

        End If

        ' The login panel copies the tab colour so both match.
        LoginPanel1.BackColor = TabPage4.BackColor

    End Sub
    Private Sub FillDatagrid_2()

        ' Loads account heads and their ids for the current client, sorted by head name, into
        ' HeadList_DG.
        Execute_Querry_With_Error(DataBaseName_Module, "SELECT Account_Head,ACID FROM " & " dm_accountheads " & "  Where clientID='" & Module1.ClientID_Module & "' " & " ORDER BY Account_Head ", 1)
        HeadList_DG.DataSource = ALLDG_01_table

    End Sub

End Class
