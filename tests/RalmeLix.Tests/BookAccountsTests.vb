Imports System.Reflection
Imports System.Windows.Forms
Imports RalmeLix
Imports Xunit

''' <summary>
''' Accounts jobs run through Book_Accounts as Form1's menu items open it, against a database of
''' these tests' own (MariaDB on this machine).
''' </summary>
<Collection("Form1 start")>
Public Class BookAccountsTests
    Implements IDisposable

    Private Const Db As String = "book_tests"
    Private Shared Prepared As Boolean = False
    Private Shared ReadOnly Property Form1Main As Form1
        Get
            Return Global.RalmeLix.My.MyProject.Forms.Form1
        End Get
    End Property
    Private ReadOnly Closer As Timer = Message_Closer()

    Public Sub New()
        DataBaseName_Module = Db
        ClientID_Module = 10 : CompanyID_Module = 1
        Financial_Year_Module = Now.Year & "-" & (Now.Year + 1)
        Start_Financial_Year_Module = Now.Year & "-01-01" : End_Financial_Year_Module = Now.Year & "-12-31"
        If Prepared Then Exit Sub
        ' Form1's start creates the database, its tables and the standard account heads.
        Start_Test_Database(Db)
        Prepared = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
            If TypeOf F Is Book_Accounts Then F.Close()
        Next
        Closer.Stop()
    End Sub

    Private Shared Function Scalar(ByVal Sql As String) As Double
        Return TestSupport.Scalar(Db, Sql)
    End Function

    ''' <summary>Clicks Form1's menu item and returns the Book_Accounts it opened.</summary>
    Private Function Open(ByVal MenuItem As String) As Book_Accounts
        CType(GetType(Form1).GetProperty(MenuItem, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(Form1Main), ToolStripMenuItem).PerformClick()
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of Book_Accounts)().Last()
    End Function

    ''' <summary>A designer control of the form (WithEvents fields are properties).</summary>
    Private Shared Function C(Of T)(ByVal F As Object, ByVal Name As String) As T
        Return CType(F.GetType().GetProperty(Name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(F), T)
    End Function

    ''' <summary>Types an account and an amount into a voucher line, as the overlay pick and cell edit do.</summary>
    Private Shared Sub Line(ByVal F As Book_Accounts, ByVal RowNo As Integer, ByVal Name As String, ByVal AcNo As Double, ByVal Control As Double, ByVal Amount As Double)
        Dim G As DataGridView = C(Of DataGridView)(F, "Jr_Journal_DataGridView")
        Do While G.Rows.Count - 1 <= RowNo
            G.Rows.Add(1)
        Loop
        G.Rows(RowNo).Cells("Jr_DGMain_ACName").Value = Name
        G.Rows(RowNo).Cells("Jr_DGMain_ACNo").Value = AcNo
        G.Rows(RowNo).Cells("Jr_DGMain_ACNo2").Value = Control
        G.Rows(RowNo).Cells("Jr_AmtCrDr").Value = Amount
        Run(F, "Jr_Journal_DataGridView_CellEndEdit", G, New DataGridViewCellEventArgs(1, RowNo))
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub Cash_payment_saved_and_reloaded()
        Dim F As Book_Accounts = Open("PaymentToolStripMenuItem1")
        Assert.Equal("Voucher-Cash-Payment", C(Of Label)(F, "Current_Master").Text)
        Dim G As DataGridView = C(Of DataGridView)(F, "Jr_Journal_DataGridView")
        Assert.Equal("Cr", G.Rows(0).Cells(0).Value)
        Line(F, 0, "PettyCash", 21301, 21301, 500)
        Line(F, 1, "Salary A/c", 31201, 31201, 500)
        Assert.Equal("Total", C(Of Label)(F, "Jr_JustTotal_LB").Text)
        Dim No As Double = Val(C(Of TextBox)(F, "JournalNo").Text)
        C(Of Button)(F, "SaveButton").PerformClick()
        Application.DoEvents()
        Dim Key As String = Financial_Year_Module & "|-|10|-|1|-|Voucher-Cash-Payment|-|" & No
        Assert.Equal(1.0, Scalar("SELECT COUNT(*) FROM einv_main WHERE Uniquekey='" & Key & "'"))
        Assert.Equal(500.0, Scalar("SELECT SUM(Amount_Cr) FROM md_ledger WHERE UniqueKey='" & Key & "' AND Dr_No_CP=21301"))
        Assert.Equal(500.0, Scalar("SELECT SUM(Amount_Dr) FROM md_ledger WHERE UniqueKey='" & Key & "' AND Dr_No_CP=31201"))
        C(Of TextBox)(F, "JournalNo").Text = No
        Run(F, "LoadJournalPreviousNO")
        Assert.Equal("Salary A/c", G.Rows(1).Cells("Jr_DGMain_ACName").Value)
        Assert.Equal(500.0, Val(G.Rows(0).Cells("Jr_DGMain_CreditAmount").Value))
        ' The Total column and the balance panel are those of the voucher reloaded.
        Assert.Equal(500.0, Val(G.Rows(1).Cells("Jr_DGMain_Amount").Value))
        Assert.Equal("PettyCash", C(Of DataGridView)(F, "Balance_DataGridView").Rows(0).Cells(0).Value)
    End Sub

    <Fact>
    Public Sub Bill_receivable_settles_part_of_an_invoice()
        Scalar("INSERT INTO md_ledger (Dated, Transaction_1, No_, DRCR, Dr_No, Dr_No_CP, DR_Name, Amount_Dr, Amount_Cr, Amount, CompanyID, Financial_Year, UniqueKey, ClientID) VALUES (CURDATE(), 'Transaction-Sales', 7, 'Dr', 20101, 20177, 'Cust Seven', 1000, 0, 1000, 1, '" & Financial_Year_Module & "', 'inv7', 10)")
        Dim F As Book_Accounts = Open("BILL_R_ToolStripMenuItem3")
        Line(F, 0, "Cust Seven", 20177, 20101, 600)
        Line(F, 1, "PettyCash", 21301, 21301, 600)
        C(Of Button)(F, "Jr_Show_Payment_button").PerformClick()
        Dim P As DataGridView = C(Of DataGridView)(F, "Jr_Pay_Main_DataGridView2")
        Assert.Equal(1000.0, Val(P.Rows(0).Cells("Jr_Pay_M_BalAmt").Value))
        P.CurrentCell = P.Rows(0).Cells("Jr_Pay_M_Select")
        Run(F, "Jr_Pay_Main_DataGridView2_CellContentClick", P, New DataGridViewCellEventArgs(6, 0))
        Assert.Equal(600.0, Val(P.Rows(0).Cells("Jr_Pay_M_PayAmt").Value))
        Assert.Equal("0", C(Of Label)(F, "Jr_BalValue_LB").Text)
        C(Of Button)(F, "SaveButton").PerformClick()
        Application.DoEvents()
        Assert.Equal(400.0, F.Pending_Bills(True, 20177, CDate("2000-01-01"), CDate("2999-01-01")).Rows(0)("Balance"))
        ' New leaves no party of the last voucher for the next one's bills.
        C(Of Button)(F, "NewButton").PerformClick()
        Assert.Equal("", C(Of Label)(F, "Jr_VC_Code_LB").Text)
    End Sub

    <Fact>
    Public Sub Ledger_shows_postings_and_running_balance()
        Scalar("DELETE FROM md_ledger WHERE UniqueKey='led1'")
        Scalar("INSERT INTO md_ledger (Dated, Transaction_1, No_, DRCR, Dr_No, Dr_No_CP, DR_Name, CN_Name, Amount_Dr, Amount_Cr, CompanyID, Financial_Year, UniqueKey, ClientID) VALUES (CURDATE(), 'Voucher-Journal', 1, 'Dr', 21402, 21402, 'Axis Bank', 'Capital A/c', 250, 0, 1, '" & Financial_Year_Module & "', 'led1', 10)")
        Dim F As Book_Accounts = Open("LedgerToolStripMenuItem")
        C(Of TextBox)(F, "Ld_AccountNo_2_TB").Text = "21402"
        C(Of Button)(F, "Ld_ViewButton1").PerformClick()
        Dim G As DataGridView = C(Of DataGridView)(F, "Ld_MainDataGridView")
        Assert.Equal("Capital A/c", G.Rows(1).Cells(0).Value)
        Assert.Equal("250.00 Dr", G.Rows(G.Rows.Count - 2).Cells(7).Value)
    End Sub

    <Fact>
    Public Sub Trial_balance_PandL_and_balance_sheet_agree()
        Dim F As Book_Accounts = Open("TBPLBSToolStripMenuItem")
        Dim TB As DataGridView = C(Of DataGridView)(F, "FA_TB_DataGridView")
        Dim Last As DataGridViewRow = TB.Rows(TB.Rows.Count - 2)
        Assert.Equal("Total", Last.Cells(0).Value)
        Assert.Equal(Last.Cells(1).Value, Last.Cells(2).Value)
        For Each Name In {"FA_PL_DataGridView", "FA_BS_DataGridView"}
            Dim G As DataGridView = C(Of DataGridView)(F, Name)
            Dim T As DataGridViewRow = G.Rows.Cast(Of DataGridViewRow).Last(Function(R) "Total".Equals(R.Cells(0).Value))
            Assert.Equal(T.Cells(3).Value, T.Cells(7).Value)
        Next
    End Sub

    <Fact>
    Public Sub Opening_balance_saved_with_its_difference_row()
        Dim F As Book_Accounts = Open("OpeningBalanceToolStripMenuItem")
        Dim G As DataGridView = C(Of DataGridView)(F, "OB_MainDataGridView")
        Dim Cash As DataGridViewRow = G.Rows.Cast(Of DataGridViewRow).First(Function(R) Val(R.Cells("OB_MDG_AcNo").Value) = 21301)
        Cash.Cells("OB_MDG_AmountDr").Value = 1000
        Run(F, "OB_MainDataGridView_CellEndEdit", G, New DataGridViewCellEventArgs(3, Cash.Index))
        C(Of Button)(F, "OB_SaveButton").PerformClick()
        Application.DoEvents()
        Assert.Equal(1000.0, Scalar("SELECT SUM(Amount_Dr) FROM md_ledger WHERE Transaction_1='Opening Balance' AND Financial_Year='" & Financial_Year_Module & "'"))
        Assert.Equal(1000.0, Scalar("SELECT Amount_Cr FROM md_ledger WHERE Financial_Year='" & Financial_Year_Module & "DiffinOB'"))
        Assert.Equal(-1000.0, Val(GetOpenBalance()))
    End Sub

    <Fact>
    Public Sub Account_head_added_under_its_group()
        Dim F As Book_Accounts = Open("AccountHeadToolStripMenuItem")
        C(Of TabControl)(F, "TabControl2").SelectedTab = C(Of TabPage)(F, "TabPage12")
        C(Of TextBox)(F, "AH_SubAccountHead_No_TB").Text = "31200"
        C(Of Button)(F, "AH_NewSubAccount_Button").PerformClick()
        Dim No As Double = Val(C(Of TextBox)(F, "AH_SubAccount_No_TB").Text)
        Assert.Equal(31202.0, No)
        C(Of TextBox)(F, "AH_SubAccount_Name_TB").Text = "Bonus A/c"
        C(Of Button)(F, "AH_Save_SubAccount_Button").PerformClick()
        Assert.Equal(1.0, Scalar("SELECT COUNT(*) FROM dm_accountheads WHERE ClientID=10 AND ACID=31202 AND Account_Head='Bonus A/c'"))
        ' A group picked in the head list to edit shows its main head by name.
        Dim L As DataGridView = C(Of DataGridView)(F, "AH_DataGridView1")
        L.CurrentCell = L.Rows.Cast(Of DataGridViewRow).First(Function(R) Val(R.Cells("ACID").Value) = 31200).Cells(0)
        Run(F, "AH_DataGridView1_DoubleClick", L, EventArgs.Empty)
        Assert.Equal("P & L Dr", C(Of TextBox)(F, "AH_MainHead_Name_TB").Text)
        ' A main head then picked from the list starts the account number and name fresh.
        Run(F, "AH_HeadName_Enter", C(Of TextBox)(F, "AH_MainHead_Name_TB"), EventArgs.Empty)
        Run(F, "Pick_Head")
        Assert.Equal("", C(Of TextBox)(F, "AH_AccountHead_No_TB").Text)
    End Sub

    <Fact>
    Public Sub Unbalanced_voucher_keeps_save_hidden()
        Dim F As Book_Accounts = Open("ToolStripMenuItem4")
        Line(F, 0, "PettyCash", 21301, 21301, 300)
        Line(F, 1, "Salary A/c", 31201, 31201, 200)
        Assert.Equal("Diff 100.00", C(Of Label)(F, "Jr_JustTotal_LB").Text)
        Assert.False(C(Of Button)(F, "SaveButton").Visible)
    End Sub

    <Fact>
    Public Sub Voucher_dated_outside_the_year_is_not_saved()
        Dim F As Book_Accounts = Open("ToolStripMenuItem4")
        Line(F, 0, "PettyCash", 21301, 21301, 90)
        Line(F, 1, "Salary A/c", 31201, 31201, 90)
        C(Of DateTimePicker)(F, "Jr_DateTimePicker").Value = CDate(End_Financial_Year_Module).AddDays(5)
        Dim Before As Double = Scalar("SELECT COUNT(*) FROM md_ledger")
        C(Of Button)(F, "SaveButton").PerformClick()
        Application.DoEvents()
        Assert.Equal(Before, Scalar("SELECT COUNT(*) FROM md_ledger"))
    End Sub

    <Fact>
    Public Sub Account_number_at_the_range_start_is_kept()
        Dim F As Book_Accounts = Open("AccountHeadToolStripMenuItem")
        ' The seeded groups Sundry Creditor (10100) and Salary (31200) are the first numbers the range messages name.
        For Each P In {({"10000", "10100", "Sundry Creditor"}), ({"30000", "31200", "Salary"})}
            C(Of TextBox)(F, "AH_MainHead_No_TB").Text = P(0)
            C(Of TextBox)(F, "AH_AccountHead_No_TB").Text = P(1)
            Run(F, "AH_AccountHead_No_TB_Leave", C(Of TextBox)(F, "AH_AccountHead_No_TB"), EventArgs.Empty)
            Assert.Equal(P(1), C(Of TextBox)(F, "AH_AccountHead_No_TB").Text)
            Assert.Equal(P(2), C(Of TextBox)(F, "AH_AccountHead_Name_TB").Text)
        Next
    End Sub

    <Fact>
    Public Sub Declined_bill_removal_keeps_the_pay_amounts()
        Scalar("INSERT INTO md_ledger (Dated, Transaction_1, No_, DRCR, Dr_No, Dr_No_CP, DR_Name, Amount_Dr, Amount_Cr, Amount, CompanyID, Financial_Year, UniqueKey, ClientID) VALUES (CURDATE(), 'Transaction-Sales', 8, 'Dr', 20101, 20178, 'Cust Eight', 1000, 0, 1000, 1, '" & Financial_Year_Module & "', 'inv8', 10), (CURDATE(), 'Transaction-Sales', 8, 'Cr', 41101, 41101, 'Sales A/c', 0, 1000, 1000, 1, '" & Financial_Year_Module & "', 'inv8', 10)")
        Dim F As Book_Accounts = Open("BILL_R_ToolStripMenuItem3")
        Line(F, 0, "Cust Eight", 20178, 20101, 600)
        Line(F, 1, "PettyCash", 21301, 21301, 600)
        C(Of Button)(F, "Jr_Show_Payment_button").PerformClick()
        Dim P As DataGridView = C(Of DataGridView)(F, "Jr_Pay_Main_DataGridView2")
        P.CurrentCell = P.Rows(0).Cells("Jr_Pay_M_Select")
        Run(F, "Jr_Pay_Main_DataGridView2_CellContentClick", P, New DataGridViewCellEventArgs(6, 0))
        P.Rows(0).Selected = True
        ' The question is answered No (closed).
        C(Of Button)(F, "Remove_Selected_Button").PerformClick()
        Assert.Equal(600.0, Val(P.Rows(0).Cells("Jr_Pay_M_PayAmt").Value))
        Assert.Equal("0", C(Of Label)(F, "Jr_BalValue_LB").Text)
    End Sub

    <Fact>
    Public Sub Removed_bill_row_carries_the_party_account()
        Scalar("INSERT INTO md_ledger (Dated, Transaction_1, No_, DRCR, Dr_No, Dr_No_CP, DR_Name, Amount_Dr, Amount_Cr, Amount, CompanyID, Financial_Year, UniqueKey, ClientID) VALUES (CURDATE(), 'Transaction-Purchase', 9, 'Cr', 10101, 10179, 'Vendor Nine', 0, 1000, -1000, 1, '" & Financial_Year_Module & "', 'pur9', 10), (CURDATE(), 'Transaction-Purchase', 9, 'Dr', 31101, 31101, 'Purchase A/c', 1000, 0, 1000, 1, '" & Financial_Year_Module & "', 'pur9', 10)")
        Dim F As Book_Accounts = Open("Bill_Pay_ToolStripMenuItem3")
        Line(F, 0, "Vendor Nine", 10179, 10101, 600)
        Line(F, 1, "PettyCash", 21301, 21301, 600)
        C(Of Button)(F, "Jr_Show_Payment_button").PerformClick()
        Dim P As DataGridView = C(Of DataGridView)(F, "Jr_Pay_Main_DataGridView2")
        P.Rows(0).Selected = True
        ' The question is answered Yes: the bill's balance goes out as a 'BB' row under the voucher's party.
        AnswerYes = True
        Try
            C(Of Button)(F, "Remove_Selected_Button").PerformClick()
        Finally
            AnswerYes = False
        End Try
        Dim Key As String = Financial_Year_Module & "|-|10|-|1|-|Voucher-Bill-Payable|-|" & Val(C(Of TextBox)(F, "JournalNo").Text) & "|-|Remove_Data"
        Assert.Equal(1000.0, -Scalar("SELECT SUM(Amount) FROM md_ledger WHERE DRCR='BB' AND Dr_No_CP=10179 AND UniqueKey='" & Key & "'"))
        Assert.Equal(10179.0, Scalar("SELECT DR_ID FROM md_ledger WHERE DRCR='BB' AND UniqueKey='" & Key & "'"))
    End Sub

    <Fact>
    Public Sub Last_year_closing_lists_one_row_per_balance()
        Dim Last As String = (Now.Year - 1) & "-" & Now.Year
        Scalar("DELETE FROM md_ledger WHERE UniqueKey='close1'")
        Scalar("INSERT INTO md_ledger (Dated, Dr_No, Dr_No_CP, Amount_Dr, Amount_Cr, CompanyID, Financial_Year, UniqueKey, ClientID) VALUES (CURDATE(), 20101, 20191, 1000, 0, 1, '" & Last & "', 'close1', 10), (CURDATE(), 20101, 20192, 0, 300, 1, '" & Last & "', 'close1', 10)")
        Dim F As Book_Accounts = Open("OpeningBalanceToolStripMenuItem")
        C(Of Button)(F, "LastYearClosing").PerformClick()
        Dim Rows = C(Of DataGridView)(F, "Closing_Bal_DataGridView").Rows.Cast(Of DataGridViewRow).Where(Function(R) Not R.IsNewRow)
        Assert.Equal(2, Rows.Count(Function(R) Val(R.Cells(3).Value) + Val(R.Cells(4).Value) > 0))
        ' Only the row the next balance would go into stays blank.
        Assert.Equal(1, Rows.Count(Function(R) R.Cells(3).Value Is Nothing And R.Cells(4).Value Is Nothing))
    End Sub
End Class
