Imports MySql.Data.MySqlClient
Imports System.Text.RegularExpressions
Partial Public Class Book_Accounts
    Inherits Form

    ''' <summary>
    ''' Builds one multi-row INSERT into md_ledger that records, for each bill row chosen, a "BB"
    ''' entry carrying the amount being removed; every row shares one UniqueKey so the whole batch
    ''' can be found again as a group.
    ''' </summary>
    Private Sub RemoveSelected_DATA()
        Dim Amount_Dr#, Amount_Cr#
        Dim SQLQeuryC$ = ""
        Dim SQLQeuryL$ = ""
        Dim strarrayColumns() As String
        Dim SQLQeuryL_1$ = ""
        Dim SQLQeuryL_2$ = "" 'Last String is here

        Dim RowsInserted As Integer = 0
        Dim INSERT_Statement As String
        Dim Unique_Date$
        Dim Unique_PayRec$ = "0"
        Dim Unique_SalePur$
        Dim Unique_Other$ 'For B/S Joural Entries
        Dim Unique_Other2$ 'For B/S Joural Entries

        ' The key joins financial year, client, company, the master's text, the numeric journal
        ' number and the literal "Remove_Data" with "|-|"; Val makes journal text "0012" become
        ' 12, so padded and unpadded numbers give the same key.
        Dim Key_4_Account As String = MySqlHelper.EscapeString(Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(JournalNo.Text) & "|-|Remove_Data")

        Dim Jr_Remarks = "", Jr_Remarks_2 = ""
        'Inser Type will only Effect if Journal B/s IS used For Discrepancy entry *14/10/15
        Dim Dated As String, Transaction_1, Transaction_2, No_, A_No_ As String, A_Dated$
        Dim Location$ = "0", NCode$ = "0", Name$ = "0"
        Dim DRCR$ = "Dr", DR_ID$ = 20101, Dr_No$ = 20101, Dr_No_CP$ = "0"
        Dim DR_Name$ = "0", CN_ID$ = "0", CN_Name$ = "0", Cr_No$ = "0", Cr_No_CP$ = "0"
        Dim Amount_Dr_C$ = "0", Amount_Cr_c$ = "0", Amount$ = "0", Narration$ = "0"
        Dim Tran_Details$ = "0", Tran_Dated$ = "0", Tran_Details_1$ = "0", Tran_Details_2$ = "0", Tran_Details_3$ = "0", Tran_Details_4$ = "0"
        Dim Tran_Details_5$ = "0"
        Dim Sel_DR_ID$ = "0", Sel_ACName$ = "0", Sel_Dr_No$ = "0", Sel_Cr_No$ = "0"

        ' Sel_DRCR picks which side's row supplies the account numbers below; it stays "Dr" unless
        ' the type is Bill Receivable, Bank Book or Cash Book and CrLock equals 1, in which case
        ' "Cr" is used.
        Dim Sel_DRCR$ = "Dr"
        Dim Insert_Type As Integer = 0
        If StrComp(Jr_TypeComboBox.Text, "Bill Receivable") = 0 Then
            If CrLock = 1 Then Sel_DRCR = "Cr"
        End If
        If StrComp(Jr_TypeComboBox.Text, "Bank Book") = 0 Or StrComp(Jr_TypeComboBox.Text, "Cash Book") = 0 Then
            If CrLock = 1 Then Sel_DRCR = "Cr"
        End If
        ' Stops before the grid's last row and takes the first row whose trimmed Dr/Cr cell equals
        ' Sel_DRCR; if no row matches, the Sel_ values keep their initial "0". Sel_DR_ID and
        ' Sel_Cr_No are both read from the ACNo cell, while Sel_Dr_No comes from ACNo2.
        For i As Integer = 0 To Jr_Journal_DataGridView.Rows.Count - 2
            If StrComp(Trim(Jr_Journal_DataGridView.Rows(i).Cells(Jr_DGMain_DrCr.Name).Value), Sel_DRCR) = 0 Then
                Sel_DR_ID = Val(Jr_Journal_DataGridView.Rows(i).Cells(Jr_DGMain_ACNo.Name).Value)
                Sel_ACName = Trim(Jr_Journal_DataGridView.Rows(i).Cells(Jr_DGMain_ACName.Name).Value)
                Sel_Dr_No = Val(Jr_Journal_DataGridView.Rows(i).Cells(Jr_DGMain_ACNo2.Name).Value)
                Sel_Cr_No = Val(Jr_Journal_DataGridView.Rows(i).Cells(Jr_DGMain_ACNo.Name).Value)
                Exit For
            End If
        Next

        Dim Dr$ = "Dr" : Dim Cr$ = "Cr"
        If StrComp(Sel_DRCR, "Cr") <> 0 Then
            Dr = "Cr"
            Cr = "Dr"
        End If

        ' With the Voucher tab caption, rows come from the pending-bill grid and only selected
        ' rows count. Otherwise every row of the saved-bill grid is used, and only for Bill
        ' Receivable or Bill Payable types.
        If StrComp(TabPage4.Text, "Voucher") = 0 Then
            If StrComp(Trim(Jr_TypeComboBox.Text), "Bill Receivable") = 0 Or StrComp(Trim(Jr_TypeComboBox.Text), "Bill Payable") = 0 _
       Or StrComp(Jr_TypeComboBox.Text, "Voucher-Bill-Receivable") = 0 Or StrComp(Jr_TypeComboBox.Text, "Voucher-Bill-Payable") = 0 Then

                ' The rows chosen for removal are the selected ones of the pending-bill grid, whose
                ' pay amounts Remove_Selected_Button has just set.
                For i As Integer = 0 To Jr_Pay_Main_DataGridView2.Rows.Count - 2
                    If Not Jr_Pay_Main_DataGridView2.Rows(i).Selected Then Continue For
                    Dated = MySqlHelper.EscapeString(Trim(Jr_Pay_Main_DataGridView2.Rows(i).Cells(Jr_Pay_M_Date_y_m_d.Name).Value))
                    Transaction_1 = MySqlHelper.EscapeString(Trim(Jr_Pay_Main_DataGridView2.Rows(i).Cells(Jr_Pay_M_Transaction.Name).Value))
                    Transaction_2 = ""
                    No_ = Val(Jr_Pay_Main_DataGridView2.Rows(i).Cells(Jr_Pay_M_No.Name).Value)
                    A_No_ = MySqlHelper.EscapeString(JournalNo.Text)
                    A_Dated = Jr_DateTimePicker.Value.ToString("yyyy-MM-dd")
                    Location = "0"
                    NCode = "0"
                    Name = ""

                    ' Every row written here uses "BB" as its Dr/Cr marker and the account numbers
                    ' found in the selection loop above, so all rows of one call point at the same
                    ' account.
                    DRCR = "BB"
                    DR_ID = Sel_DR_ID
                    Dr_No = Sel_Dr_No

                    Dr_No_CP = Val(Jr_VC_Code_LB.Text)
                    DR_Name = "Jr"
                    CN_ID = "0"
                    CN_Name = "Jr"
                    Cr_No = "0"
                    Cr_No_CP = "0"
                    Amount_Dr_C = "0"
                    Amount_Cr_c = "0"
                    ' The pay amount is stored negated by default and kept positive only for the
                    ' receivable types; for example a pay amount of 1500 becomes -1500 for Bill
                    ' Payable and stays 1500 for Bill Receivable.
                    Amount = Val(Jr_Pay_Main_DataGridView2.Rows(i).Cells(Jr_Pay_M_PayAmt.Name).Value) * -1
                    If StrComp(Trim(Jr_TypeComboBox.Text), "Bill Receivable") = 0 Or StrComp(Jr_TypeComboBox.Text, "Voucher-Bill-Receivable") = 0 Then
                        Amount = Val(Jr_Pay_Main_DataGridView2.Rows(i).Cells(Jr_Pay_M_PayAmt.Name).Value)
                    End If
                    Narration = ""
                    Tran_Details = "0"
                    Tran_Dated = Today.ToString("yyyy-MM-dd")
                    Tran_Details_1 = "0"
                    Tran_Details_2 = "0"
                    Tran_Details_3 = "0"
                    Tran_Details_4 = "0"
                    Tran_Details_5 = "0"

                    ' Only the two voucher-prefixed types are mapped to a plain type name; for
                    ' plain "Bill Receivable" or "Bill Payable" Unique_PayRec keeps whatever it
                    ' held before, initially "0".
                    If StrComp(Jr_TypeComboBox.Text, "Voucher-Bill-Receivable") = 0 Then
                        Unique_PayRec = "Bill Receivable"
                    ElseIf StrComp(Jr_TypeComboBox.Text, "Voucher-Bill-Payable") = 0 Then
                        Unique_PayRec = "Bill Payable"
                    End If
                    Unique_SalePur = ""
                    Unique_Other = "0"
                    Unique_Other2 = "0"

                    ' Each field is written as name|=|'value' and fields are separated by |\n|, so
                    ' this string drives both the column list and the value tuple. The financial
                    ' year gets "=BR-BP" appended, so year "2015-2016" is stored as
                    ' '2015-2016=BR-BP'.
                    Jr_Remarks = " " & _
   "Dated|=|" & "'" & Dated & "'|\n| Transaction_1|=|" & "'" & Transaction_1 & "'|\n| Transaction_2|=|" & "'" & Transaction_2 & "'|\n| No_|=|" & "'" & No_ & "'" & _
"|\n| A_No_|=|" & "'" & A_No_ & "'|\n| A_Dated|=|" & "'" & A_Dated & "'|\n| Location|=|" & "'" & Location & "'|\n| NCode|=|" & "'" & NCode & "'" & _
"|\n| Name|=|" & "'" & Name & "'|\n| DRCR|=|" & "'" & DRCR & "'|\n| DR_ID|=|" & "'" & DR_ID & "'|\n| Dr_No|=|" & "'" & Dr_No & "'|\n| Dr_No_CP|=|" & "'" & Dr_No_CP & "'" & _
"|\n| DR_Name|=|" & "'" & DR_Name & "'|\n| CN_ID|=|" & "'" & CN_ID & "'|\n| CN_Name|=|" & "'" & CN_Name & "'|\n| Cr_No|=|" & "'" & Cr_No & "'|\n| Cr_No_CP|=|" & "'" & Cr_No_CP & "'" & _
"|\n| Amount_Dr|=|" & "'" & Amount_Dr_C & "'|\n| Amount_Cr|=|" & "'" & Amount_Cr_c & "'|\n| Amount|=|" & "'" & Amount & "'|\n| Narration|=|" & "'" & Narration & "'" & _
"|\n| Tran_Details|=|" & "'" & Tran_Details & "'|\n| Tran_Dated|=|" & "'" & Tran_Dated & "'|\n| Tran_Details_1|=|" & "'" & Tran_Details_1 & "'|\n| Tran_Details_2|=|" & "'" & Tran_Details_2 & "'" & _
"|\n| Tran_Details_3|=|" & "'" & Tran_Details_3 & "'|\n| Tran_Details_4|=|" & "'" & Tran_Details_4 & "'|\n| Tran_Details_5|=|" & "'" & Tran_Details_5 & "'" & _
"|\n| Unique_PayRec|=|" & "'" & Unique_PayRec & "'|\n| Unique_SalePur|=|" & "'" & Unique_SalePur & "'|\n| Unique_Other|=|" & "'" & Unique_Other & "'|\n| Unique_Other2|=|" & "'" & Unique_Other2 & "'|\n| CompanyID|=|" & "'" & CompanyID_Module & "'|\n| Financial_Year|=|" & "'" & Financial_Year_Module & "=BR-BP" & "'|\n| UniqueKey|=|" & "'" & Key_4_Account & "'|\n| ClientID|=|" & "'" & ClientID_Module & "'"

                    ' The GetVariableName result is split on |\n|: piece 0 is taken as the column
                    ' list and piece 1 as one value tuple. The first row sets both, and later rows
                    ' only append ",(tuple)". Two rows therefore give "VALUES (a),(b)" under one
                    ' column list.
                    If RowsInserted = 0 Then
                        SQLQeuryL_1 = GetVariableName(Jr_Remarks)
                        strarrayColumns = SQLQeuryL_1.Split(New String() {"|\n|"}, StringSplitOptions.None)
                        SQLQeuryC = strarrayColumns(0)
                        SQLQeuryL_2 = "(" & strarrayColumns(1) & ")"
                        RowsInserted = 1
                    Else
                        SQLQeuryL_1 = GetVariableName(Jr_Remarks)
                        strarrayColumns = SQLQeuryL_1.Split(New String() {"|\n|"}, StringSplitOptions.None)
                        SQLQeuryL_2 = SQLQeuryL_2 & "," & "(" & strarrayColumns(1) & ")"

                    End If
                Next
            End If
        Else
            ' Unlike the voucher branch, no selection check applies here; every saved-bill row
            ' except the grid's last is written.
            If StrComp(Trim(Jr_TypeComboBox.Text), "Bill Receivable") = 0 Or StrComp(Trim(Jr_TypeComboBox.Text), "Bill Payable") = 0 Then
                For i As Integer = 0 To Jr_Pay_Save_DataGridView2.Rows.Count - 2
                    Dated = MySqlHelper.EscapeString(Trim(Jr_Pay_Save_DataGridView2.Rows(i).Cells(Jr_Pay_S_Dated.Name).Value))
                    Transaction_1 = MySqlHelper.EscapeString(Trim(Jr_Pay_Save_DataGridView2.Rows(i).Cells(Jr_Pay_S_Transaction.Name).Value))
                    Transaction_2 = ""
                    No_ = Val(Jr_Pay_Save_DataGridView2.Rows(i).Cells(Jr_Pay_S_No.Name).Value)
                    A_No_ = MySqlHelper.EscapeString(JournalNo.Text)
                    A_Dated = Jr_DateTimePicker.Value.ToString("yyyy-MM-dd")
                    Location = "0"
                    NCode = "0"
                    Name = ""

                    DRCR = "BB"
                    DR_ID = Sel_DR_ID
                    Dr_No = Sel_Dr_No

                    Dr_No_CP = Val(Jr_VC_Code_LB.Text)
                    DR_Name = "Jr"
                    CN_ID = "0"
                    CN_Name = "Jr"
                    Cr_No = "0"
                    Cr_No_CP = "0"
                    Amount_Dr_C = "0"
                    Amount_Cr_c = "0"
                    ' The same sign rule as the voucher branch applies, but only plain "Bill
                    ' Receivable" keeps the amount positive.
                    Amount = Val(Jr_Pay_Save_DataGridView2.Rows(i).Cells(Jr_Pay_S_PayAmount.Name).Value) * -1
                    If StrComp(Trim(Jr_TypeComboBox.Text), "Bill Receivable") = 0 Then
                        Amount = Val(Jr_Pay_Save_DataGridView2.Rows(i).Cells(Jr_Pay_S_PayAmount.Name).Value)
                    End If
                    Narration = ""
                    Tran_Details = "0"
                    Tran_Dated = Today.ToString("yyyy-MM-dd")
                    Tran_Details_1 = "0"
                    Tran_Details_2 = "0"
                    Tran_Details_3 = "0"
                    Tran_Details_4 = "0"
                    Tran_Details_5 = "0"

                    ' Here Unique_PayRec is the trimmed type text itself, so it is always "Bill
                    ' Receivable" or "Bill Payable" in this branch.
                    Unique_PayRec = Trim(Jr_TypeComboBox.Text)
                    Unique_SalePur = ""
                    Unique_Other = "0"
                    Unique_Other2 = "0"

                    Jr_Remarks = " " & _
   "Dated|=|" & "'" & Dated & "'|\n| Transaction_1|=|" & "'" & Transaction_1 & "'|\n| Transaction_2|=|" & "'" & Transaction_2 & "'|\n| No_|=|" & "'" & No_ & "'" & _
"|\n| A_No_|=|" & "'" & A_No_ & "'|\n| A_Dated|=|" & "'" & A_Dated & "'|\n| Location|=|" & "'" & Location & "'|\n| NCode|=|" & "'" & NCode & "'" & _
"|\n| Name|=|" & "'" & Name & "'|\n| DRCR|=|" & "'" & DRCR & "'|\n| DR_ID|=|" & "'" & DR_ID & "'|\n| Dr_No|=|" & "'" & Dr_No & "'|\n| Dr_No_CP|=|" & "'" & Dr_No_CP & "'" & _
"|\n| DR_Name|=|" & "'" & DR_Name & "'|\n| CN_ID|=|" & "'" & CN_ID & "'|\n| CN_Name|=|" & "'" & CN_Name & "'|\n| Cr_No|=|" & "'" & Cr_No & "'|\n| Cr_No_CP|=|" & "'" & Cr_No_CP & "'" & _
"|\n| Amount_Dr|=|" & "'" & Amount_Dr_C & "'|\n| Amount_Cr|=|" & "'" & Amount_Cr_c & "'|\n| Amount|=|" & "'" & Amount & "'|\n| Narration|=|" & "'" & Narration & "'" & _
"|\n| Tran_Details|=|" & "'" & Tran_Details & "'|\n| Tran_Dated|=|" & "'" & Tran_Dated & "'|\n| Tran_Details_1|=|" & "'" & Tran_Details_1 & "'|\n| Tran_Details_2|=|" & "'" & Tran_Details_2 & "'" & _
"|\n| Tran_Details_3|=|" & "'" & Tran_Details_3 & "'|\n| Tran_Details_4|=|" & "'" & Tran_Details_4 & "'|\n| Tran_Details_5|=|" & "'" & Tran_Details_5 & "'" & _
"|\n| Unique_PayRec|=|" & "'" & Unique_PayRec & "'|\n| Unique_SalePur|=|" & "'" & Unique_SalePur & "'|\n| Unique_Other|=|" & "'" & Unique_Other & "'|\n| Unique_Other2|=|" & "'" & Unique_Other2 & "'|\n| CompanyID|=|" & "'" & CompanyID_Module & "'|\n| Financial_Year|=|" & "'" & Financial_Year_Module & "=BR-BP" & "'|\n| UniqueKey|=|" & "'" & Key_4_Account & "'|\n| ClientID|=|" & "'" & ClientID_Module & "'"

                    If RowsInserted = 0 Then
                        SQLQeuryL_1 = GetVariableName(Jr_Remarks)
                        strarrayColumns = SQLQeuryL_1.Split(New String() {"|\n|"}, StringSplitOptions.None)
                        SQLQeuryC = strarrayColumns(0)
                        SQLQeuryL_2 = "(" & strarrayColumns(1) & ")"
                        RowsInserted = 1
                    Else
                        SQLQeuryL_1 = GetVariableName(Jr_Remarks)
                        strarrayColumns = SQLQeuryL_1.Split(New String() {"|\n|"}, StringSplitOptions.None)
                        SQLQeuryL_2 = SQLQeuryL_2 & "," & "(" & strarrayColumns(1) & ")"

                    End If
                Next
            End If
        End If
        ' All rows collected above go out in one statement, which is handed with the database name
        ' to QueryShowErrorMsg.
        INSERT_Statement = "md_ledger"
        Dim DBMain$ = DataBaseName_Module
        Dim WHRE$ = " Where Uniquekey='" & Key_4_Account & "'"
        Dim INSERTQuery$ = "INSERT INTO " & LCase(INSERT_Statement) & " (" & SQLQeuryC & ") VALUES " & SQLQeuryL_2 & ""
        QueryShowErrorMsg(DBMain, INSERTQuery)


    End Sub


    Private Sub Ld_MainDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Ld_MainDataGridView.CellContentClick

    End Sub

    Private Sub Ld_MainDataGridView_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles Ld_MainDataGridView.CellLeave

    End Sub

    ''' <summary>
    ''' Brings the print-setup tab control to the front before showing it so it is drawn above
    ''' overlapping controls.
    ''' </summary>
    Private Sub Vr_Print_Setup_Btn_Click(sender As Object, e As EventArgs) Handles Vr_Print_Setup_Btn.Click
        BPBR_Setup_TAB_Control.BringToFront()
        BPBR_Setup_TAB_Control.Visible = True

    End Sub

    Private Sub FA_TB_DataGridView_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles FA_TB_DataGridView.CellMouseDown

    End Sub

    Private Sub LoginPanel1_Paint(sender As Object, e As PaintEventArgs) Handles LoginPanel1.Paint

    End Sub

    Private Sub LoginPanel1_MouseLeave(sender As Object, e As EventArgs) Handles LoginPanel1.MouseLeave
        ' When the pointer leaves, the panel returns to rest flush with the form's bottom edge;
        ' with form height 600 and panel height 100, Top becomes 500.
        LoginPanel1.Top = Me.Height - LoginPanel1.Height
    End Sub

    Private Sub LoginPanel1_MouseEnter(sender As Object, e As EventArgs) Handles LoginPanel1.MouseEnter
        ' On hover the panel rises 30 pixels above its resting place; with the same sizes Top
        ' becomes 470.
        LoginPanel1.Top = Me.Height - (LoginPanel1.Height + 30)
    End Sub


    Private Sub BPBR_Setup_TAB_Control_MouseDown(sender As Object, e As MouseEventArgs) Handles BPBR_Setup_TAB_Control.MouseDown
        ' Starts a drag of the setup tab control: the grab point is kept in control coordinates so
        ' MouseMove can shift the control by how far the pointer moved from it.
        allowCoolMove = True
        myCoolPoint = New Point(e.X, e.Y)
        Me.Cursor = Cursors.SizeAll

    End Sub

    ''' <summary>
    ''' Computes last year's closing balances by switching Financial_Year_Module to the previous
    ''' year for the duration of the calculation and restoring it afterwards. Key_4_Account here
    ''' only holds the original year text.
    ''' </summary>
    Private Sub LastYearClosing_Click(sender As Object, e As EventArgs) Handles LastYearClosing.Click
        LASTYEAR_GroupBox2.Visible = True
        Closing_Bal_DataGridView.Rows.Clear()
        Dim Key_4_Account As String = Financial_Year_Module
        ' Takes the first four characters as the starting year; "2016-2017" gives 2016, minus 1 is
        ' 2015, and the module value becomes "2015-2016".
        Dim GET_AC As Integer = Val(Mid(Financial_Year_Module, 1, 4)) - 1
        Financial_Year_Module = Trim(CStr(GET_AC)) & "-" & Trim(CStr(GET_AC + 1))
        MsgBox(Financial_Year_Module)


        ' The balance queries and the closing-balance build both read Financial_Year_Module, so
        ' they must run before the restore further down.
        BalanceofAllAccount()
        ' The list box mirrors the debit grid's Dr_No_CP column in row order, so an index found in
        ' it with FindStringExact is used directly as a row index into Bal_Dr_DataGridView.
        Bal_Dr_ListBox.Items.Clear()
        For i As Integer = 0 To Bal_Dr_DataGridView.RowCount - 2
            Bal_Dr_ListBox.Items.Add(Bal_Dr_DataGridView.Rows(i).Cells("Dr_No_CP").Value)
        Next
        ShowitClosingBalance(0, Ld_AccountNo_2_TB.Text, 0)
        ' Restores the year saved at the start; any code placed after this line works on the
        ' current year again.
        Financial_Year_Module = Key_4_Account
        LASTYEAR_GroupBox2.Visible = True

    End Sub

    Private Sub BalanceofAllAccount()
        ' The debit totals are built first and then the credit totals, each call binding its own
        ' grid.
        BalanceofCRDRAccount(1)
        BalanceofCRDRAccount(2)
    End Sub
    ''' <summary>
    ''' Way 1 sums Amount_Dr and binds the result to the debit grid; any other value sums Amount_Cr
    ''' and binds to the credit grid.
    ''' </summary>
    Private Sub BalanceofCRDRAccount(Way As Integer)
        Dim DBMain$ = DataBaseName_Module
        Dim Tbl$ = " md_ledger "
        Dim WHRE$ = " "
        Dim GRPBy$ = " GROUP BY Dr_No_CP "
        Dim Values$ = "*"

        If Way = 1 Then
            ' Totals are grouped by Dr_No_CP for the current client, company and financial year;
            ' max(Dr_No) gives each group one Dr_No value for the filter in ShowitClosingBalance.
            WHRE = "SELECT max(Dr_No) as Dr_No,Dr_No_CP,sum(Amount_Dr) as Total    FROM " & Tbl & "   Where  ClientID='" & ClientID_Module & "' and  CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Financial_Year_Module & "'  "
        Else
            WHRE = "SELECT max(Dr_No) as Dr_No,Dr_No_CP,sum(Amount_Cr) as Total      FROM " & Tbl & "   Where  ClientID='" & ClientID_Module & "' and  CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Financial_Year_Module & "'  "
        End If

        Dim Querry$ = WHRE & GRPBy
        Execute_Querry_With_Error(DataBaseName_Module, Querry, 1)
        If Way = 1 Then
            Bal_Dr_DataGridView.DataSource = ALLDG_01_table
        Else
            Bal_Cr_DataGridView.DataSource = ALLDG_01_table
        End If


    End Sub

    ''' <summary>
    ''' Nets each account's credit total against its debit total and writes one closing row per
    ''' account with a non-zero difference. Only credit-grid rows whose Dr_No is 20101 or 10101 are
    ''' considered, and only accounts also present in the debit grid.
    ''' </summary>
    Private Sub ShowitClosingBalance(Lrow As Integer, findcode As String, SD As Integer)
        'FIND Credit Total to Show Credit Page
        Closing_Bal_DataGridView.Rows.Add(1)
        Dim Row_index_From_ldams As Integer = 0
        Dim Row_index_From_Dg As Integer = 0
        ' After the Add just above, RowCount - 2 is the index of the row just added, which the
        ' first account found fills.
        Dim RowCount As Integer = Closing_Bal_DataGridView.RowCount - 2
        Dim Found As Integer = 0
        For i As Integer = 0 To Bal_Cr_DataGridView.Rows.Count - 2
            If Val(Bal_Cr_DataGridView.Rows(i).Cells("Dr_No").Value) = 20101 Or Val(Bal_Cr_DataGridView.Rows(i).Cells("Dr_No").Value) = 10101 Then


                Row_index_From_Dg = Bal_Dr_ListBox.FindStringExact(Trim(Bal_Cr_DataGridView.Rows(i).Cells("Dr_No_CP").Value))
                Found = 0
                If Not Row_index_From_Dg = -1 Then
                    ' The larger side wins: debit 5000 against credit 3200 puts 1800 in column 3,
                    ' and credit 5000 against debit 3200 puts 1800 in column 4. Equal totals leave
                    ' Found at 0, so that account gets no row.
                    If Val(Bal_Dr_DataGridView.Rows(Row_index_From_Dg).Cells("Total").Value) > Val(Bal_Cr_DataGridView.Rows(i).Cells("Total").Value) Then
                        Closing_Bal_DataGridView.Item(3, RowCount).Value = Val(Bal_Dr_DataGridView.Rows(Row_index_From_Dg).Cells("Total").Value) - Val(Bal_Cr_DataGridView.Rows(i).Cells("Total").Value)
                        Found = 1
                    ElseIf Val(Bal_Dr_DataGridView.Rows(Row_index_From_Dg).Cells("Total").Value) < Val(Bal_Cr_DataGridView.Rows(i).Cells("Total").Value) Then
                        Closing_Bal_DataGridView.Item(4, RowCount).Value = Val(Bal_Cr_DataGridView.Rows(i).Cells("Total").Value) - Val(Bal_Dr_DataGridView.Rows(Row_index_From_Dg).Cells("Total").Value)
                        Found = 1
                    End If
                End If
                If Found = 1 Then
                    ' The account name and number come from ListAccount_DG at the index found in
                    ' Ld_Ledger_ListBox, so both must hold the same accounts in the same order;
                    ' the "Transaction-" text is removed from the name.
                    Row_index_From_ldams = Ld_Ledger_ListBox.FindStringExact(Trim(Bal_Cr_DataGridView.Rows(i).Cells("Dr_No_CP").Value))
                    If Not Row_index_From_ldams = -1 Then
                        Closing_Bal_DataGridView(0, RowCount).Value = ListAccount_DG.Rows(Row_index_From_ldams).Cells(Ld_Name.Name).Value.ToString.Replace("Transaction-", "")
                        Closing_Bal_DataGridView(2, RowCount).Value = Trim(Bal_Cr_DataGridView.Rows(i).Cells("Dr_No").Value)
                        Closing_Bal_DataGridView(1, RowCount).Value = ListAccount_DG.Rows(Row_index_From_ldams).Cells(Ld_AccountNo.Name).Value
                    End If

                    ' A fresh row is added only after a row has been filled, so the grid ends with
                    ' one unfilled added row, which the next match would use.
                    Closing_Bal_DataGridView.Rows.Add(1)
                    RowCount = RowCount + 1
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Only rows that are selected and have a positive debit or credit amount are copied into the
    ''' opening-balance grid; the difference is recalculated once after all copies.
    ''' </summary>
    Private Sub Save_LastYear_Close_Button10_Click(sender As Object, e As EventArgs) Handles Save_LastYear_Close_Button10.Click
        With Closing_Bal_DataGridView
            For i As Integer = 0 To Closing_Bal_DataGridView.Rows.Count - 2
                If (.Rows(i).Selected = True And .Rows(i).Cells(COB_MDG_AmountDr.Name).Value > 0) Or (.Rows(i).Selected = True And .Rows(i).Cells(COB_MDG_AmountCr.Name).Value > 0) Then MovetoOpeningBalance(i)
            Next
        End With
        Calculate_OB_Diff()
    End Sub
    ''' <summary>
    ''' Copies one closing row into the opening-balance grid: it overwrites the first row with the
    ''' same numeric account number or appends a new row. Values are copied by column position, so
    ''' both grids need the same column order.
    ''' </summary>
    Private Sub MovetoOpeningBalance(Irow As Integer)
        Dim Found As Integer = 0
        Dim ledgerRow As Integer = 0
        For kk As Integer = 0 To OB_MainDataGridView.Rows.Count - 2
            ' Val compares account numbers as numbers, so "0105" and "105" count as the same
            ' account.
            If Val(Closing_Bal_DataGridView.Rows(Irow).Cells(COB_MDG_AcNo.Name).Value) = Val(OB_MainDataGridView.Rows(kk).Cells(OB_MDG_AcNo.Name).Value) Then
                Found = 1
                For i As Integer = 0 To Closing_Bal_DataGridView.ColumnCount - 1
                    OB_MainDataGridView(i, kk).Value = Closing_Bal_DataGridView(i, Irow).Value
                Next
                Exit For
            End If
            ledgerRow = ledgerRow + 1
        Next
        If Found = 0 Then
            ' After the Add, Count - 2 is the row just added, placed ahead of the grid's last row.
            OB_MainDataGridView.Rows.Add(1)
            ledgerRow = OB_MainDataGridView.Rows.Count - 2
            For i As Integer = 0 To Closing_Bal_DataGridView.ColumnCount - 1
                OB_MainDataGridView(i, ledgerRow).Value = Closing_Bal_DataGridView(i, Irow).Value
            Next
        End If
    End Sub

    Private Sub Close_Last_YrLabel25_Click(sender As Object, e As EventArgs) Handles Close_Last_YrLabel25.Click
        LASTYEAR_GroupBox2.Visible = False
    End Sub

    Private Sub LASTYEAR_GroupBox2_Enter(sender As Object, e As EventArgs) Handles LASTYEAR_GroupBox2.Enter

    End Sub


    ''' <summary>
    ''' Ends the drag begun in MouseDown; the location stays where the last MouseMove put it.
    ''' </summary>
    Private Sub BPBR_Setup_TAB_Control_MouseUp(sender As Object, e As MouseEventArgs) Handles BPBR_Setup_TAB_Control.MouseUp
        allowCoolMove = False

        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Moves the control by the pointer's offset from the grab point; grabbed at (10,10) and moved
    ''' to (25,12), it shifts 15 right and 2 down.
    ''' </summary>
    Private Sub BPBR_Setup_TAB_Control_MouseMove(sender As Object, e As MouseEventArgs) Handles BPBR_Setup_TAB_Control.MouseMove
        If allowCoolMove Then
            With BPBR_Setup_TAB_Control
                .Location = New Point(.Location.X + e.X - myCoolPoint.X, .Location.Y + e.Y - myCoolPoint.Y)
            End With
        End If
    End Sub

    Private Sub JBB_DataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles JBB_DataGridView.CellContentClick

    End Sub

    Private Sub JBB_DataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles JBB_DataGridView.CellEnter


        If StrComp(JBB_DataGridView.Columns(e.ColumnIndex).Name, JBB_Account_Name.Name) = 0 Then


        End If
    End Sub

End Class
