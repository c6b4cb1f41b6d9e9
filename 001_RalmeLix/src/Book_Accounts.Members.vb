' Members of Book_Accounts that its load, save and payment code call: the account lists, the
' voucher totals and saving, bill settlement, the final accounts and the opening balance.
Partial Public Class Book_Accounts
    Inherits System.Windows.Forms.Form

    Const OB_Master As String = "Opening Balance"

    ''' <summary>The key shared by einv_main, md_ledger and md_Ledger_transaction_items rows.</summary>
    Private Function Journal_UniqueKey() As String
        Return Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(JournalNo.Text)
    End Function

#Region "ACCOUNT LISTS"
    ''' <summary>
    ''' Rebuilds ALLView's ledger list (customers, vendors, account heads) and copies it into
    ''' ListAccount_DG; Ld_Ledger_ListBox holds the account numbers in the same row order.
    ''' </summary>
    Private Sub LoadMainAccountData()
        ALL_Account_No_Name_Ref()
        MainAccount_head_Change = CStr(MainAccount_head_Change_Module)
        ListAccount_DG.Rows.Clear()
        Ld_Ledger_ListBox.Items.Clear()
        With ALLView.ListAccount_DG
            For i As Integer = 0 To .Rows.Count - 1
                If .Rows(i).IsNewRow Then Continue For
                ListAccount_DG.Rows.Add(.Rows(i).Cells("Ld_AccountNo").Value, .Rows(i).Cells("Ld_AccountNo_2").Value, .Rows(i).Cells("Ld_Name").Value, .Rows(i).Cells("Ld_Ledger").Value)
                Ld_Ledger_ListBox.Items.Add(.Rows(i).Cells("Ld_AccountNo").Value)
            Next
        End With
    End Sub

    ''' <summary>Account heads of this client: all of them in code order, and the heads a new account hangs from.</summary>
    Private Sub FillDatagrid()
        Dim Heads As DataTable = Param_Table("Select ACID, Account_Head from dm_accountheads Where ClientID=@p0 Order by ACID", ClientID_Module)
        AH_DataGridView1.DataSource = Heads
        FA_ACName_DG.DataSource = Heads.Copy ' AccountNameOf finds the main heads here
        ' Codes ending in 00 are main heads (x0000) and account heads (xx x00); HeadList2_DG2 offers them.
        Dim Groups As New DataView(Heads.Copy)
        If Heads.Columns.Contains("ACID") Then Groups.RowFilter = "ACID % 100 = 0"
        HeadList2_DG2.DataSource = Groups
        FillDatagrid_2()
    End Sub

    ''' <summary>Account number to name, from the ledger list, then the account heads.</summary>
    Private Function AccountNameOf(ByVal AcNo As Object) As String
        Dim Idx As Integer = Ld_Ledger_ListBox.Items.IndexOf(Val(AcNo))
        If Idx >= 0 Then Return "" & ListAccount_DG.Rows(Idx).Cells(Ld_Name.Name).Value
        For Each R As DataGridViewRow In FA_ACName_DG.Rows
            If Not R.IsNewRow AndAlso Val(R.Cells("ACID").Value) = Val(AcNo) Then Return "" & R.Cells("Account_Head").Value
        Next
        Return "" & AcNo
    End Function
#End Region

#Region "VOUCHER"
    ''' <summary>Debit and credit totals; the total label reads "Total" only when both sides agree and are not zero.</summary>
    Private Sub CalculateJr_Total()
        Dim DrTotal As Double = 0
        Dim CrTotal As Double = 0
        For Each R As DataGridViewRow In Jr_Journal_DataGridView.Rows
            DrTotal += Val(R.Cells(Jr_DGMain_DebitAmount.Name).Value)
            CrTotal += Val(R.Cells(Jr_DGMain_CreditAmount.Name).Value)
        Next
        Jr_DebitTotal_LB.Text = Format(DrTotal, "0.00")
        Jr_CreditTotal_LB.Text = Format(CrTotal, "0.00")
        If Math.Round(DrTotal, 2) = Math.Round(CrTotal, 2) And DrTotal > 0 Then
            Jr_JustTotal_LB.Text = "Total"
        Else
            Jr_JustTotal_LB.Text = "Diff " & Format(Math.Abs(DrTotal - CrTotal), "0.00")
        End If
    End Sub

    Private Sub Save_JournalMain()
        Dim Key As String = Journal_UniqueKey()
        Param_Execute("Delete from einv_main Where Uniquekey=@p0", Key)
        Param_Execute("Insert into einv_main (Dated, Transaction_1, No_, Name, OTNo_1, Otdate_1, OTNo_2, Total_Amount, Companyid, Financial_Year, Uniquekey, Clientid) " &
                 "Values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11)",
                 Jr_DateTimePicker.Value.Date, Current_Master.Text, Val(JournalNo.Text),
                 Jr_TypeComboBox.Text, Jr_ChqNo_TB.Text, Chq_DateTimePicker2.Value.Date, Jr_DetailsComboBox3.Text,
                 Val(Jr_DebitTotal_LB.Text), Val(CompanyID_Module), Financial_Year_Module, Key, ClientID_Module)
    End Sub

    ''' <summary>One md_Ledger_transaction_items row per voucher line, read back by GetJournalItemMain_Data.</summary>
    Private Sub Save_JournalItem()
        Dim Key As String = Journal_UniqueKey()
        Param_Execute("Delete from md_Ledger_transaction_items Where UniqueKey=@p0", Key)
        For m As Integer = 0 To Jr_Journal_DataGridView.Rows.Count - 2
            With Jr_Journal_DataGridView.Rows(m)
                Param_Execute("Insert into md_Ledger_transaction_items (Dated, Transaction_1, No_, A_No_, NCode, Name, AddColumn1, AddColumn2, SPrice01, SPrice02, Amount, Field2, CompanyID, Financial_Year, Clientid, UniqueKey) " &
                         "Values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15)",
                         Jr_DateTimePicker.Value.Date, Current_Master.Text, Val(JournalNo.Text), m + 1,
                         Trim("" & .Cells(Jr_DGMain_DrCr.Name).Value), Trim("" & .Cells(Jr_DGMain_ACName.Name).Value),
                         "" & .Cells(Jr_DGMain_ACNo.Name).Value, "" & .Cells(Jr_DGMain_ACNo2.Name).Value,
                         Val(.Cells(Jr_DGMain_DebitAmount.Name).Value), Val(.Cells(Jr_DGMain_CreditAmount.Name).Value),
                         Val(.Cells(Jr_AmtCrDr.Name).Value), Trim("" & .Cells(Jr_DGMain_Narration.Name).Value),
                         Val(CompanyID_Module), Financial_Year_Module, ClientID_Module, Key)
            End With
        Next
    End Sub

    ''' <summary>
    ''' Posts each voucher line to md_ledger under its account (Dr_No_CP) with the first line of
    ''' the other side as contra, then one 'BB' row per bill paid (Financial_Year marked =BR-BP so
    ''' the trial balance leaves it out). Old rows of the same key go first.
    ''' </summary>
    Private Sub Save_Journal_Ledger_Voucher()
        Dim Key As String = Journal_UniqueKey()
        Param_Execute("Delete from md_ledger Where UniqueKey=@p0", Key)
        Dim Last As Integer = Jr_Journal_DataGridView.Rows.Count - 2
        For m As Integer = 0 To Last
            Dim R As DataGridViewRow = Jr_Journal_DataGridView.Rows(m)
            Dim DrCr As String = Trim("" & R.Cells(Jr_DGMain_DrCr.Name).Value)
            Dim Contra As DataGridViewRow = R
            For c As Integer = 0 To Last
                If StrComp(Trim("" & Jr_Journal_DataGridView.Rows(c).Cells(Jr_DGMain_DrCr.Name).Value), DrCr) <> 0 Then Contra = Jr_Journal_DataGridView.Rows(c) : Exit For
            Next
            Dim Dr As Double = Val(R.Cells(Jr_DGMain_DebitAmount.Name).Value)
            Dim Cr As Double = Val(R.Cells(Jr_DGMain_CreditAmount.Name).Value)
            Param_Execute("Insert into md_ledger (Dated, Transaction_1, No_, A_No_, A_Dated, NCode, Name, DRCR, DR_ID, Dr_No, Dr_No_CP, DR_Name, CN_ID, CN_Name, Cr_No, Cr_No_CP, Amount_Dr, Amount_Cr, Amount, Narration, Tran_Details, Tran_Dated, Tran_Details_1, Unique_PayRec, CompanyID, Financial_Year, UniqueKey, ClientID) " &
                     "Values (@p0, @p1, @p2, @p3, @p0, '0', @p4, @p5, @p6, @p7, @p8, @p4, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, '', @p20, @p21, @p22, @p23)",
                     Jr_DateTimePicker.Value.Date, Current_Master.Text, Val(JournalNo.Text), JournalNo.Text,
                     Trim("" & R.Cells(Jr_DGMain_ACName.Name).Value), DrCr, "" & R.Cells(Jr_DGMain_ACNo.Name).Value,
                     Val(R.Cells(Jr_DGMain_ACNo2.Name).Value), Val(R.Cells(Jr_DGMain_ACNo.Name).Value),
                     "" & Contra.Cells(Jr_DGMain_ACNo.Name).Value, Trim("" & Contra.Cells(Jr_DGMain_ACName.Name).Value),
                     Val(Contra.Cells(Jr_DGMain_ACNo2.Name).Value), Val(Contra.Cells(Jr_DGMain_ACNo.Name).Value),
                     Dr, Cr, Dr - Cr, Trim("" & R.Cells(Jr_DGMain_Narration.Name).Value),
                     Jr_DetailsComboBox3.Text, Chq_DateTimePicker2.Value.Date, Jr_ChqNo_TB.Text,
                     Val(CompanyID_Module), Financial_Year_Module, Key, ClientID_Module)
        Next

        If ControlList <> 1 And ControlList <> 2 Then Exit Sub
        Dim PayRec As String = IIf(ControlList = 1, "Bill Receivable", "Bill Payable")
        For i As Integer = 0 To Jr_Pay_Main_DataGridView2.Rows.Count - 2
            With Jr_Pay_Main_DataGridView2.Rows(i)
                If Val(.Cells(Jr_Pay_M_PayAmt.Name).Value) = 0 Then Continue For
                Dim Party As Double = Val(Split(Trim("" & .Cells(Jr_Pay_Details.Name).Value) & " ", " ")(0)) ' "No Name": the number only
                If Party = 0 Then Party = Val(Jr_VC_Code_LB.Text)
                Param_Execute("Insert into md_ledger (Dated, Transaction_1, No_, A_No_, A_Dated, DRCR, DR_ID, Dr_No, Dr_No_CP, DR_Name, CN_Name, Amount_Dr, Amount_Cr, Amount, Tran_Details, Tran_Dated, Unique_PayRec, CompanyID, Financial_Year, UniqueKey, ClientID) " &
                         "Values (@p0, @p1, @p2, @p3, @p4, 'BB', @p5, @p6, @p7, 'Jr', 'Jr', 0, 0, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15)",
                         .Cells(Jr_Pay_M_Date_y_m_d.Name).Value, .Cells(Jr_Pay_M_Transaction.Name).Value, Val(.Cells(Jr_Pay_M_No.Name).Value),
                         JournalNo.Text, Jr_DateTimePicker.Value.Date, Party, IIf(ControlList = 1, 20101, 10101), Party,
                         -Val(.Cells(Jr_Pay_M_PayAmt.Name).Value), .Cells(Jr_Pay_M_F_Year.Name).Value, Today, PayRec,
                         Val(CompanyID_Module), Financial_Year_Module & "=BR-BP", Key, ClientID_Module)
            End With
        Next
    End Sub
#End Region

#Region "BILL SETTLEMENT"
    ''' <summary>Balance left to allot: the voucher amount less what the bills take.</summary>
    Private Sub Calculate_BalPay()
        Dim Paid As Double = 0
        For i As Integer = 0 To Jr_Pay_Main_DataGridView2.Rows.Count - 2
            Paid += Val(Jr_Pay_Main_DataGridView2.Rows(i).Cells(Jr_Pay_M_PayAmt.Name).Value)
        Next
        Jr_BalValue_LB.Text = Math.Round(Val(Jr_BaseValue_LB.Text) - Paid, 2)
    End Sub

    ''' <summary>
    ''' Pending bills of the party (or of every party of the ledger with AllParties): bill amounts
    ''' posted to the party in md_ledger, less earlier 'BB' settlements of the same bill.
    ''' </summary>
    Private Sub ShowPaymentDetails(Optional ByVal AllParties As Boolean = False)
        ' Bill receivable settles the party credited (a customer), bill payable the party debited (a vendor).
        Dim PartySide As String = IIf(ControlList = 2, "Dr", "Cr")
        For m As Integer = 0 To Jr_Journal_DataGridView.Rows.Count - 2
            With Jr_Journal_DataGridView.Rows(m)
                If StrComp(Trim("" & .Cells(Jr_DGMain_DrCr.Name).Value), PartySide) = 0 And Val(.Cells(Jr_DGMain_ACNo.Name).Value) <> 0 Then
                    Jr_VC_Code_LB.Text = Val(.Cells(Jr_DGMain_ACNo.Name).Value)
                    VC_NAME_LB.Text = .Cells(Jr_DGMain_ACName.Name).Value
                    Jr_BaseValue_LB.Text = Val(.Cells(Jr_AmtCrDr.Name).Value)
                    Exit For
                End If
            End With
        Next
        If Val(Jr_VC_Code_LB.Text) = 0 And Not AllParties Then
            MsgBox("Select the party account first")
            Exit Sub
        End If
        Dim Bills As DataTable = Pending_Bills(ControlList <> 2, IIf(AllParties, 0, Val(Jr_VC_Code_LB.Text)), CDate("1900-01-01"), CDate("2999-12-31"))
        Jr_Pay_Main_DataGridView2.Rows.Clear()
        For Each B As DataRow In Bills.Rows
            Jr_Pay_Main_DataGridView2.Rows.Add(Jr_Pay_Main_DataGridView2.Rows.Count, B("Transaction"), B("No"), Format(CDate(B("Dated")), "short date"), B("Bill_Amount"), B("Balance"), "Select", 0, B("F_Year"), CDate(B("Dated")).ToString("yyyy-MM-dd"), B("Party_No") & " " & B("Party"))
        Next
        Calculate_BalPay()
        Jr_Pay_Save_DataGridView2.Visible = False
        Jr_Pay_Panel5.Visible = True
        Jr_Pay_Panel5.BringToFront()
        Remove_Selected_Button.Visible = True
    End Sub

    ''' <summary>
    ''' Bills posted to parties (receivable: customers debited, payable: vendors credited), less
    ''' their 'BB' settlements, that still have a balance. PartyNo 0 takes every party of the kind.
    ''' </summary>
    Public Function Pending_Bills(ByVal Receivable As Boolean, ByVal PartyNo As Double, ByVal FromDate As Date, ByVal ToDate As Date) As DataTable
        Dim Params As New List(Of Object) From {ClientID_Module, Val(CompanyID_Module), FromDate.Date, ToDate.Date}
        Dim Names As New List(Of String)
        For i As Integer = 0 To IIf(PartyNo = 0, ListAccount_DG.Rows.Count - 1, -1)
            With ListAccount_DG.Rows(i)
                If (PartyNo = 0 And StrComp("" & .Cells(Ld_Ledger.Name).Value, IIf(Receivable, "Debtor", "Creditor")) = 0) Or Val(.Cells(Ld_AccountNo.Name).Value) = PartyNo Then
                    Names.Add("@p" & Params.Count)
                    Params.Add(Val(.Cells(Ld_AccountNo.Name).Value))
                End If
            End With
        Next
        If Names.Count = 0 Then Names.Add("@p" & Params.Count) : Params.Add(PartyNo)
        Dim Where As String = " Where ClientID=@p0 and CompanyID=@p1 and Dr_No_CP in (" & String.Join(",", Names) & ")"
        Dim Bills As DataTable = Param_Table("Select Dr_No_CP, Transaction_1, No_, Dated, Financial_Year, sum(" & If(Receivable, "Amount_Dr", "Amount_Cr") & ") as BillAmt from md_ledger" & Where &
                                          " and DRCR<>'BB' and Transaction_1 not like 'Voucher-%' and Dated between @p2 and @p3 Group by Dr_No_CP, Transaction_1, No_, Dated, Financial_Year Order by Dated, No_", Params.ToArray)
        Dim Paid As DataTable = Param_Table("Select Dr_No_CP, Transaction_1, No_, Dated, sum(abs(Amount)) as PaidAmt from md_ledger" & Where & " and DRCR='BB' Group by Dr_No_CP, Transaction_1, No_, Dated", Params.ToArray)
        Dim Result As New DataTable
        For Each C As String In {"Party", "Party_No", "Transaction", "No", "Dated", "Bill_Amount", "Paid", "Balance", "Days", "F_Year"}
            Result.Columns.Add(C, IIf(C = "Dated", GetType(Date), IIf(C = "Bill_Amount" Or C = "Paid" Or C = "Balance", GetType(Double), GetType(String))))
        Next
        For Each B As DataRow In Bills.Rows
            Dim PaidAmt As Double = 0
            For Each P As DataRow In Paid.Select("Dr_No_CP=" & Val(B("Dr_No_CP")) & " and No_=" & Val(B("No_")))
                If StrComp(P("Transaction_1").ToString.Replace("Transaction-", ""), B("Transaction_1").ToString.Replace("Transaction-", "")) = 0 And CDate(P("Dated")) = CDate(B("Dated")) Then PaidAmt += Val("" & P("PaidAmt"))
            Next
            Dim Bal As Double = Math.Round(Val("" & B("BillAmt")) - PaidAmt, 2)
            If Bal <= 0 Then Continue For
            Result.Rows.Add(AccountNameOf(B("Dr_No_CP")), B("Dr_No_CP"), B("Transaction_1"), B("No_"), B("Dated"), Val("" & B("BillAmt")), PaidAmt, Bal, DateDiff(DateInterval.Day, CDate(B("Dated")), Today), B("Financial_Year"))
        Next
        Return Result
    End Function
#End Region

#Region "FINAL ACCOUNTS"
    Private Sub FillAccountID()
        LoadMainAccountData()
        FA_ACName_DG.DataSource = Param_Table("Select ACID, Account_Head from dm_accountheads Where ClientID=@p0 Order by ACID", ClientID_Module)
    End Sub

    ''' <summary>Dr and Cr totals of every account for the year, up to the As-on date.</summary>
    Private Sub FillSumofGeneralLedger_ALL()
        If Ason_DateTimePicker.Value > CDate(End_Financial_Year_Module) Then Ason_DateTimePicker.Value = CDate(End_Financial_Year_Module)
        FA_GLSUM_ALL_DataGridView.DataSource = Param_Table("Select Dr_No_CP, sum(Amount_Dr) as DrTotal, sum(Amount_Cr) as CrTotal from md_ledger Where ClientID=@p0 and CompanyID=@p1 and Financial_Year=@p2 and Dated<=@p3 Group by Dr_No_CP Order by Dr_No_CP",
                                                        ClientID_Module, Val(CompanyID_Module), Financial_Year_Module, Ason_DateTimePicker.Value.Date)
    End Sub

    ''' <summary>Section of an account code by its first digit (Module1.6: 1 liabilities, 2 assets, 3 P and L Dr, 4 P and L Cr).</summary>
    Public Shared Function AccountClass(ByVal AcNo As Object) As Integer
        Return Val(Strings.Left(CStr(Math.Abs(Val(AcNo))), 1))
    End Function

    Private Sub ViewTrialBalance()
        FA_TB_DataGridView.Rows.Clear()
        Dim Sections() As String = {"", "Liabilities", "Assets", "Expenses", "Income"}
        For Each R As DataGridViewRow In FA_GLSUM_ALL_DataGridView.Rows
            If R.IsNewRow Then Continue For
            Dim Net As Double = Math.Round(Val(R.Cells("DrTotal").Value) - Val(R.Cells("CrTotal").Value), 2)
            If Net = 0 Then Continue For
            Dim K As Integer = AccountClass(R.Cells("Dr_No_CP").Value)
            FA_TB_DataGridView.Rows.Add(AccountNameOf(R.Cells("Dr_No_CP").Value), IIf(Net > 0, Net, ""), IIf(Net < 0, -Net, ""), IIf(K >= 1 And K <= 4, Sections(Math.Min(Math.Max(K, 0), 4)), ""), Val(R.Cells("Dr_No_CP").Value))
        Next
        ' The opening balance difference (DiffinOB row) is what makes the opening entries agree.
        If Math.Round(DiffinOpeningBalance, 2) <> 0 Then
            FA_TB_DataGridView.Rows.Add("Difference in Opening Balance", IIf(DiffinOpeningBalance > 0, DiffinOpeningBalance, ""), IIf(DiffinOpeningBalance < 0, -DiffinOpeningBalance, ""), "", 0)
        End If
    End Sub

    Private Sub CalculateTotal()
        Dim Dr As Double = 0, Cr As Double = 0
        For Each R As DataGridViewRow In FA_TB_DataGridView.Rows
            If R.IsNewRow Then Continue For
            Dr += Val("" & R.Cells(1).Value)
            Cr += Val("" & R.Cells(2).Value)
        Next
        FA_TB_DataGridView.Rows.Add("Total", Format(Dr, "0.00"), Format(Cr, "0.00"), IIf(Math.Round(Dr - Cr, 2) = 0, "Agreed", "Difference " & Format(Dr - Cr, "0.00")), "")
    End Sub

    ''' <summary>Writes one account into a two-sided statement; Left is the Dr / Liabilities side.</summary>
    Private Sub Put_FA_Row(ByVal Grid As DataGridView, ByVal LeftSide As Boolean, ByRef RowNo As Integer, ByVal Name As String, ByVal AcNo As Object, ByVal Amount As Object, ByVal Total As Object)
        Do While RowNo >= Grid.Rows.Count - IIf(Grid.AllowUserToAddRows, 1, 0)
            Grid.Rows.Add(1)
        Loop
        Dim C As Integer = IIf(LeftSide, 0, 4)
        Grid.Rows(RowNo).Cells(C).Value = Name
        Grid.Rows(RowNo).Cells(C + 1).Value = AcNo
        Grid.Rows(RowNo).Cells(C + 2).Value = Amount
        Grid.Rows(RowNo).Cells(C + 3).Value = Total
        RowNo += 1
    End Sub

    ''' <summary>Net profit of the year: income (class 4) less expenses (class 3).</summary>
    Private Function NetProfit() As Double
        Dim P As Double = 0
        For Each R As DataGridViewRow In FA_GLSUM_ALL_DataGridView.Rows
            If R.IsNewRow Then Continue For
            Dim K As Integer = AccountClass(R.Cells("Dr_No_CP").Value)
            If K = 3 Or K = 4 Then P += Val(R.Cells("CrTotal").Value) - Val(R.Cells("DrTotal").Value)
        Next
        Return Math.Round(P, 2)
    End Function

    ''' <summary>Fills a two-sided statement from the ledger sums: accounts of LeftClass on the left, RightClass on the right.</summary>
    Private Sub Fill_Statement(ByVal Grid As DataGridView, ByVal LeftClass As Integer, ByVal RightClass As Integer, ByRef LRow As Integer, ByRef RRow As Integer, ByRef LTotal As Double, ByRef RTotal As Double)
        For Each R As DataGridViewRow In Grid.Rows
            For Each C As DataGridViewCell In R.Cells
                If Not R.IsNewRow Then C.Value = Nothing
            Next
        Next
        LRow = 0 : RRow = 0 : LTotal = 0 : RTotal = 0
        For Each R As DataGridViewRow In FA_GLSUM_ALL_DataGridView.Rows
            If R.IsNewRow Then Continue For
            Dim K As Integer = AccountClass(R.Cells("Dr_No_CP").Value)
            Dim Net As Double = Math.Round(Val(R.Cells("DrTotal").Value) - Val(R.Cells("CrTotal").Value), 2)
            If Net = 0 Or (K <> LeftClass And K <> RightClass) Then Continue For
            ' The left side (expenses, liabilities) shows the credit-normal sign of its own class.
            If K = LeftClass Then
                Dim A As Double = IIf(LeftClass = 1, -Net, Net)
                Put_FA_Row(Grid, True, LRow, AccountNameOf(R.Cells("Dr_No_CP").Value), Val(R.Cells("Dr_No_CP").Value), Format(A, "0.00"), "")
                LTotal += A
            Else
                Dim A As Double = IIf(RightClass = 4, -Net, Net)
                Put_FA_Row(Grid, False, RRow, AccountNameOf(R.Cells("Dr_No_CP").Value), Val(R.Cells("Dr_No_CP").Value), Format(A, "0.00"), "")
                RTotal += A
            End If
        Next
    End Sub

    Private Sub PandLTotal()
        Dim LT As Double, RT As Double
        Fill_Statement(FA_PL_DataGridView, 3, 4, drrow, crrow, LT, RT)
        Dim P As Double = NetProfit()
        If P >= 0 Then
            Put_FA_Row(FA_PL_DataGridView, True, drrow, "Net Profit", "", Format(P, "0.00"), "")
            LT += P
        Else
            Put_FA_Row(FA_PL_DataGridView, False, crrow, "Net Loss", "", Format(-P, "0.00"), "")
            RT += -P
        End If
        Dim TotalRow As Integer = Math.Max(drrow, crrow)
        Put_FA_Row(FA_PL_DataGridView, True, TotalRow, "Total", "", "", Format(LT, "0.00"))
        TotalRow -= 1
        Put_FA_Row(FA_PL_DataGridView, False, TotalRow, "Total", "", "", Format(RT, "0.00"))
    End Sub

    Private Sub BLTotal()
        Dim LT As Double, RT As Double
        Fill_Statement(FA_BS_DataGridView, 1, 2, BLdrrow, BLcrrow, LT, RT)
        Dim P As Double = NetProfit()
        Put_FA_Row(FA_BS_DataGridView, True, BLdrrow, IIf(P >= 0, "Net Profit", "Net Loss"), "", Format(P, "0.00"), "")
        LT += P
        If Math.Round(DiffinOpeningBalance, 2) <> 0 Then
            ' A debit difference stands with the assets, a credit one with the liabilities.
            If DiffinOpeningBalance > 0 Then
                Put_FA_Row(FA_BS_DataGridView, False, BLcrrow, "Difference in Opening Balance", "", Format(DiffinOpeningBalance, "0.00"), "")
                RT += DiffinOpeningBalance
            Else
                Put_FA_Row(FA_BS_DataGridView, True, BLdrrow, "Difference in Opening Balance", "", Format(-DiffinOpeningBalance, "0.00"), "")
                LT += -DiffinOpeningBalance
            End If
        End If
        Dim TotalRow As Integer = Math.Max(BLdrrow, BLcrrow)
        Put_FA_Row(FA_BS_DataGridView, True, TotalRow, "Total", "", "", Format(LT, "0.00"))
        TotalRow -= 1
        Put_FA_Row(FA_BS_DataGridView, False, TotalRow, "Total", "", "", Format(RT, "0.00"))
    End Sub
#End Region

#Region "OPENING BALANCE"
    ''' <summary>Every ledger account with its saved opening Dr/Cr of this year, then the difference.</summary>
    Private Sub Get_OpeningBalance()
        Dim Saved As DataTable = Param_Table("Select Dr_No_CP, Amount_Dr, Amount_Cr, Dated from md_ledger Where UniqueKey=@p0", OB_UniqueKey())
        OB_MainDataGridView.Rows.Clear()
        OB_DateTimePicker.Value = CDate(Start_Financial_Year_Module)
        For i As Integer = 0 To ListAccount_DG.Rows.Count - 1
            With ListAccount_DG.Rows(i)
                Dim Dr As Object = "", Cr As Object = ""
                For Each S As DataRow In Saved.Select("Dr_No_CP=" & Val(.Cells(Ld_AccountNo.Name).Value))
                    If Val("" & S("Amount_Dr")) <> 0 Then Dr = S("Amount_Dr")
                    If Val("" & S("Amount_Cr")) <> 0 Then Cr = S("Amount_Cr")
                    OB_DateTimePicker.Value = S("Dated")
                Next
                OB_MainDataGridView.Rows.Add(.Cells(Ld_Name.Name).Value, .Cells(Ld_AccountNo.Name).Value, OB_ControlNo(.Cells(Ld_AccountNo.Name).Value, .Cells(Ld_Ledger.Name).Value), Dr, Cr)
            End With
        Next
        CellMa2.Visible = False ' rows added at load must not leave the account picker open
        ListAccount_DG.Visible = False
        Calculate_OB_Diff()
    End Sub

    Private Function OB_UniqueKey() As String
        Return Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & OB_Master & "|-|0"
    End Function

    ''' <summary>Ledger control number of an account: parties post under Sundry Debtor 20101 / Sundry Creditor 10101.</summary>
    Private Function OB_ControlNo(ByVal AcNo As Object, ByVal Ledger As Object) As Double
        If StrComp("" & Ledger, "Debtor") = 0 Then Return 20101
        If StrComp("" & Ledger, "Creditor") = 0 Then Return 10101
        Return Val(AcNo)
    End Function
#End Region

End Class
