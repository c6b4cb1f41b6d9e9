' Loads one saved settings record for the current master and client and pushes its values into the
' form's option controls. When nothing is saved, it seeds a few switches from the matching
' transaction row instead. It then builds the totals grid, one row per charge or tax, sorts that
' grid by priority and records each entry's sorted position in the RNo_ text boxes. The load loop
' must run before the grid is built, because the grid reads its names, priorities and checked
' states from the controls the loop fills. BranchChange_Cbx and Branches_List are refilled from
' ALLView.OtherBranch_DG, so that grid must already be loaded.
Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The work runs in three phases. First it fills the branch pickers. Then it reads every stored
    ''' settings row and routes it to one control group, chosen by the row's FStr01 key. Last, it
    ''' rebuilds Total_Main_DG from the controls it has just set, sorts that grid and writes the
    ''' resulting positions back to the form. Each phase depends on the state the one before it
    ''' leaves behind.
    ''' </summary>
    Private Sub Show_Other_Setting()

        ' Both branch lists are cleared before they are refilled, so calling this method again
        ' does not stack duplicate entries.
        BranchChange_Cbx.Items.Clear()
        ' The leading empty item lets BranchChange_Cbx show no branch. This matters when a stored
        ' FStr26 is blank or names no listed branch.
        BranchChange_Cbx.Items.Add("")

        Branches_List.Items.Clear()

        ' The bound stops at Rows.Count - 2, which leaves out the grid's last row. That row is the
        ' new-row placeholder a DataGridView shows when users may add rows. With three branches
        ' plus the placeholder, X runs 0 to 2.
        For X = 0 To ALLView.OtherBranch_DG.Rows.Count - 2
            BranchChange_Cbx.Items.Add(ALLView.OtherBranch_DG.Rows(X).Cells("BrName").Value)

        Next

        ' Branches_List receives the column header texts of the branch grid, not row values. It
        ' therefore lists the grid's fields, one entry per column, hidden columns included.
        For X01 = 0 To ALLView.OtherBranch_DG.Columns.Count - 1
            Branches_List.Items.Add(ALLView.OtherBranch_DG.Columns(X01).HeaderText)
        Next

        Dim DatabaseName As String
        Dim TableName As String
        Dim WhereCondtion As String
        Dim Condition As String
        Dim ExtraFields As String
        Dim UniqueKey As String
        Dim FStr01 As String
        Dim FStr02 As String
        Dim FStr03 As String
        Dim FStr04 As String
        Dim FStr05 As String
        Dim FStr06 As String
        Dim FStr07 As String
        Dim FStr08 As String
        Dim FStr09 As String
        Dim FStr10 As String
        Dim FStr11 As String
        Dim FStr12 As String
        Dim FStr13 As String
        Dim FStr14 As String
        Dim FStr15 As String
        Dim FStr16 As String
        Dim FStr17 As String
        Dim FStr18 As String
        Dim FStr19 As String
        Dim FStr20 As String
        Dim FStr21 As String
        Dim FStr22 As String
        Dim FStr23 As String
        Dim FStr24 As String
        Dim FStr25 As String
        Dim FStr26 As String
        Dim FStr27 As String
        Dim FStr28 As String
        Dim FStr29 As String
        Dim FStr30 As String
        Dim SLNo1 As String
        Dim SLNo2 As String
        Dim FStrText01 As String
        Dim Transaction_FStr As String

        Dim Int01 As Integer
        Dim Int02 As Integer
        Dim Int03 As Integer
        Dim Int04 As Integer
        Dim Int05 As Integer
        Dim Dec01 As Integer
        Dim Dec02 As Integer
        Dim Dec03 As Integer
        Dim Dec04 As Integer
        Dim Dec05 As Integer
        Dim V As Integer

        DatabaseName = DataBaseName_Module
        TableName = "invdm_setting01"
        ' This company and financial-year filter is overwritten two statements later by the full
        ' SELECT. The query that actually runs filters only by Uniquekey.
        WhereCondtion = " Where CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Financial_Year_Module & "'"
        Condition = " "
        ExtraFields = " * "
        ' The key has the form "Save_Other_Setting|-|<Current_Master text>|-|<ClientID_Module>".
        ' Each master and client pair therefore maps to its own saved settings, whatever the
        ' company or financial year.
        UniqueKey = "Save_Other_Setting|-|" & Current_Master.Text & "|-|" & ClientID_Module

        ' The key goes through MySqlHelper.EscapeString before it is spliced into the string, so
        ' quotes inside the master's text cannot end the SQL literal early.
        WhereCondtion = "SELECT " & ExtraFields & "    FROM " & TableName & "   Where Uniquekey='" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(UniqueKey) & "'"
        Execute_Querry_With_Error(DataBaseName_Module, WhereCondtion, 1)

        ' The loop below reads its rows from ALLDG_01_table through this binding. The binding must
        ' follow the query call so the grid shows that query's result.
        OtherMainSetting_DataGridView.DataSource = ALLDG_01_table

        ' Each variable is reassigned on every pass of the loop. These starting values only matter
        ' when no stored row exists.
        FStr01 = ""
        FStr02 = ""
        FStr03 = ""
        FStr04 = ""
        FStr05 = ""
        FStr06 = ""
        FStr07 = ""
        FStr08 = ""
        FStr09 = ""
        FStr10 = ""
        FStr11 = ""
        FStr12 = ""
        FStr13 = ""
        FStr14 = ""
        FStr15 = ""
        FStr16 = ""
        FStr17 = ""
        FStr18 = ""
        FStr19 = ""
        FStr20 = ""
        FStr21 = ""
        FStr22 = ""
        FStr23 = ""
        FStr24 = ""
        FStr25 = ""
        FStr26 = ""
        FStr27 = ""
        FStr28 = ""
        FStr29 = ""
        FStr30 = ""
        SLNo1 = ""
        SLNo2 = ""
        FStrText01 = ""
        Transaction_FStr = ""
        Int01 = 0
        Int02 = 0
        Int03 = 0
        Int04 = 0
        Int05 = 0
        Dec01 = 0
        Dec02 = 0
        Dec03 = 0
        Dec04 = 0
        Dec05 = 0
        V = 0

        ' Each data row carries a key in FStr01 that picks which control group its fields belong
        ' to. A row whose key matches no branch is skipped. If two rows share a key, the later
        ' row's values overwrite the earlier one's.
        For V = 0 To OtherMainSetting_DataGridView.Rows.Count - 2

            FStr01 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr01").Value
            FStr02 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr02").Value
            FStr03 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr03").Value
            FStr04 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr04").Value
            FStr05 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr05").Value
            FStr06 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr06").Value
            FStr07 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr07").Value
            FStr08 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr08").Value
            FStr09 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr09").Value
            FStr10 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr10").Value
            FStr11 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr11").Value
            FStr12 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr12").Value
            FStr13 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr13").Value
            FStr14 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr14").Value
            FStr15 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr15").Value
            FStr16 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr16").Value
            FStr17 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr17").Value
            FStr18 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr18").Value
            FStr19 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr19").Value
            FStr20 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr20").Value
            FStr21 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr21").Value
            FStr22 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr22").Value
            FStr23 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr23").Value
            FStr24 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr24").Value
            FStr25 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr25").Value
            FStr26 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr26").Value
            FStr27 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr27").Value
            FStr28 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr28").Value
            FStr29 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr29").Value
            FStr30 = OtherMainSetting_DataGridView.Rows(V).Cells("FStr30").Value
            SLNo1 = OtherMainSetting_DataGridView.Rows(V).Cells("SLNo1").Value
            SLNo2 = OtherMainSetting_DataGridView.Rows(V).Cells("SLNo2").Value
            ' The grid column is named FStrText, not FStrText01. This free-text field feeds
            ' CurrencyAPI_01_Txt or Field_for_Einvoice_RTB, depending on the row's key.
            FStrText01 = OtherMainSetting_DataGridView.Rows(V).Cells("FStrText").Value
            Transaction_FStr = OtherMainSetting_DataGridView.Rows(V).Cells("Transaction_FStr").Value
            ' Val turns blank or non-numeric text into 0. A missing flag therefore reads as "off"
            ' in every test against 1 below.
            Int01 = Val(OtherMainSetting_DataGridView.Rows(V).Cells("Int01").Value)
            Int02 = Val(OtherMainSetting_DataGridView.Rows(V).Cells("Int02").Value)
            Int03 = Val(OtherMainSetting_DataGridView.Rows(V).Cells("Int03").Value)
            Int04 = Val(OtherMainSetting_DataGridView.Rows(V).Cells("Int04").Value)
            Int05 = Val(OtherMainSetting_DataGridView.Rows(V).Cells("Int05").Value)
            Dec01 = Val(OtherMainSetting_DataGridView.Rows(V).Cells("Dec01").Value)
            Dec02 = Val(OtherMainSetting_DataGridView.Rows(V).Cells("Dec02").Value)
            Dec03 = Val(OtherMainSetting_DataGridView.Rows(V).Cells("Dec03").Value)
            Dec04 = Val(OtherMainSetting_DataGridView.Rows(V).Cells("Dec04").Value)
            Dec05 = Val(OtherMainSetting_DataGridView.Rows(V).Cells("Dec05").Value)

            ' StrComp returns 0 only on an exact match. The key is compared against the control's
            ' Name, not its caption, so renaming the control in the designer breaks the link to
            ' rows that were already saved.
            If StrComp(Trim(Enable_Total_Help_CB.Name), FStr01) = 0 Then

                ' FStr02 through FStr25 hold the custom captions for the total entries. These
                ' texts later replace the default names in Total_Main_DG, but only for checked
                ' entries.
                Total_help_TB_01.Text = FStr02
                Total_help_TB_02.Text = FStr03
                Total_help_TB_03.Text = FStr04
                Total_help_TB_04.Text = FStr05
                Total_help_TB_05.Text = FStr06
                Total_help_TB_06.Text = FStr07
                Total_help_TB_07.Text = FStr08
                Total_help_TB_08.Text = FStr09
                Total_help_TB_09.Text = FStr10
                Total_help_TB_10.Text = FStr11
                Total_help_TB_11.Text = FStr12
                Total_help_TB_12.Text = FStr13
                Total_help_TB_13.Text = FStr14
                Total_help_TB_14.Text = FStr15
                Total_help_TB_15.Text = FStr16
                Total_help_TB_16.Text = FStr17
                Total_help_TB_022.Text = FStr18
                Total_help_TB_041.Text = FStr19
                Total_help_TB_042.Text = FStr20
                Total_help_TB_043.Text = FStr21
                Total_help_TB_044.Text = FStr22
                Total_help_TB_045.Text = FStr23
                Total_help_TB_046.Text = FStr24
                Total_help_TB_047.Text = FStr25

                ' Every box in this group is cleared first. A flag that is absent or not 1 then
                ' leaves its box unchecked, instead of keeping whatever state an earlier load
                ' left.
                Total_help_CB_01.Checked = False
                Total_help_CB_02.Checked = False
                Total_help_CB_03.Checked = False
                Total_help_CB_04.Checked = False
                Total_help_CB_05.Checked = False
                Total_help_CB_06.Checked = False
                Total_help_CB_07.Checked = False
                Total_help_CB_08.Checked = False
                Total_help_CB_09.Checked = False
                Total_help_CB_10.Checked = False

                ' A stored flag only takes effect on an enabled box. A disabled entry stays
                ' unchecked even when its saved value is 1, so it never becomes visible in the
                ' totals grid.
                If Int01 = 1 And Total_help_CB_01.Enabled = True Then Total_help_CB_01.Checked = True
                If Int02 = 1 And Total_help_CB_02.Enabled = True Then Total_help_CB_02.Checked = True
                If Int03 = 1 And Total_help_CB_03.Enabled = True Then Total_help_CB_03.Checked = True
                If Int04 = 1 And Total_help_CB_04.Enabled = True Then Total_help_CB_04.Checked = True
                If Int05 = 1 And Total_help_CB_05.Enabled = True Then Total_help_CB_05.Checked = True
                If Dec01 = 1 And Total_help_CB_06.Enabled = True Then Total_help_CB_06.Checked = True
                If Dec02 = 1 And Total_help_CB_07.Enabled = True Then Total_help_CB_07.Checked = True
                If Dec03 = 1 And Total_help_CB_08.Enabled = True Then Total_help_CB_08.Checked = True
                If Dec04 = 1 And Total_help_CB_09.Enabled = True Then Total_help_CB_09.Checked = True
                If Dec05 = 1 And Total_help_CB_10.Enabled = True Then Total_help_CB_10.Checked = True


            ElseIf StrComp(Trim(Total_help_CB_11.Name), FStr01) = 0 Then
                ' Rows keyed by Total_help_CB_11's Name carry the priorities, as text, for the
                ' same entries the Enable_Total_Help_CB row named. FStr02..FStr26 map in order
                ' onto Priorty_TB_01..Priorty_TB_101, and these texts become each grid row's sort
                ' key.
                Priorty_TB_01.Text = FStr02
                Priorty_TB_02.Text = FStr03
                Priorty_TB_03.Text = FStr04
                Priorty_TB_04.Text = FStr05
                Priorty_TB_05.Text = FStr06
                Priorty_TB_06.Text = FStr07
                Priorty_TB_07.Text = FStr08
                Priorty_TB_08.Text = FStr09
                Priorty_TB_09.Text = FStr10
                Priorty_TB_10.Text = FStr11
                Priorty_TB_11.Text = FStr12
                Priorty_TB_12.Text = FStr13
                Priorty_TB_13.Text = FStr14
                Priorty_TB_14.Text = FStr15
                Priorty_TB_15.Text = FStr16
                Priorty_TB_16.Text = FStr17
                Priorty_TB_022.Text = FStr18
                Priorty_TB_041.Text = FStr19
                Priorty_TB_042.Text = FStr20
                Priorty_TB_043.Text = FStr21
                Priorty_TB_044.Text = FStr22
                Priorty_TB_045.Text = FStr23
                Priorty_TB_046.Text = FStr24
                Priorty_TB_047.Text = FStr25
                Priorty_TB_101.Text = FStr26
                ' Int01 sets the master Enable_Total_Help_CB without an Enabled test. Int02..Dec05
                ' are gated, as elsewhere, and drive CB_11..CB_16, CB_022, CB_041 and CB_042.
                Enable_Total_Help_CB.Checked = False
                Total_help_CB_11.Checked = False
                Total_help_CB_12.Checked = False
                Total_help_CB_13.Checked = False
                Total_help_CB_14.Checked = False
                Total_help_CB_15.Checked = False
                Total_help_CB_16.Checked = False
                Total_help_CB_022.Checked = False
                Total_help_CB_041.Checked = False
                Total_help_CB_042.Checked = False
                If Int01 = 1 Then Enable_Total_Help_CB.Checked = True
                If Int02 = 1 And Total_help_CB_11.Enabled = True Then Total_help_CB_11.Checked = True
                If Int03 = 1 And Total_help_CB_12.Enabled = True Then Total_help_CB_12.Checked = True
                If Int04 = 1 And Total_help_CB_13.Enabled = True Then Total_help_CB_13.Checked = True
                If Int05 = 1 And Total_help_CB_14.Enabled = True Then Total_help_CB_14.Checked = True
                If Dec01 = 1 And Total_help_CB_15.Enabled = True Then Total_help_CB_15.Checked = True
                If Dec02 = 1 And Total_help_CB_16.Enabled = True Then Total_help_CB_16.Checked = True
                If Dec03 = 1 And Total_help_CB_022.Enabled = True Then Total_help_CB_022.Checked = True
                If Dec04 = 1 And Total_help_CB_041.Enabled = True Then Total_help_CB_041.Checked = True
                If Dec05 = 1 And Total_help_CB_042.Enabled = True Then Total_help_CB_042.Checked = True

            ElseIf StrComp(Trim(TaxMethod_CB.Name), FStr01) = 0 Then

                ' In this row the fields come in groups of three, one group per tax: a flag, a
                ' priority and a caption. For Total_help_CB_031 these are FStr03, FStr04 and
                ' FStr05. For CB_032 they are FStr06, FStr08 and FStr10. For CB_033 they are
                ' FStr07, FStr09 and FStr11.
                TaxMethod_CB.Text = FStr02

                Total_help_CB_043.Checked = False
                Total_help_CB_044.Checked = False
                Total_help_CB_045.Checked = False
                Total_help_CB_046.Checked = False
                Total_help_CB_047.Checked = False
                Total_help_CB_101.Checked = False


                Total_help_CB_031.Checked = False
                Total_help_CB_032.Checked = False
                Total_help_CB_033.Checked = False


                If Val(FStr03) = 1 And Total_help_CB_031.Enabled = True Then Total_help_CB_031.Checked = True
                If Val(FStr06) = 1 And Total_help_CB_032.Enabled = True Then Total_help_CB_032.Checked = True
                If Val(FStr07) = 1 And Total_help_CB_033.Enabled = True Then Total_help_CB_033.Checked = True

                ' 45, 47 and 49 are the default priorities, used when no usable value is stored.
                ' Each default keeps these three taxes apart in the ascending sort.
                Priorty_TB_031.Text = CStr(45)
                Priorty_TB_032.Text = CStr(47)
                Priorty_TB_033.Text = CStr(49)

                ' A stored priority replaces the default only when it exceeds 5. A value of "60"
                ' gives 60, while "3", "" or non-numeric text leaves 45.
                If Val(FStr04) > 5 Then Priorty_TB_031.Text = CStr(Val(FStr04))
                If Val(FStr08) > 5 Then Priorty_TB_032.Text = CStr(Val(FStr08))
                If Val(FStr09) > 5 Then Priorty_TB_033.Text = CStr(Val(FStr09))

                ' These captions replace the grid names only for taxes left checked after the flag
                ' tests above.
                Total_help_TB_031.Text = FStr05
                Total_help_TB_032.Text = FStr10
                Total_help_TB_033.Text = FStr11

                ' Int01..Int05 and Dec01 drive Total_help_CB_043..CB_047 and CB_101. The boxes
                ' were cleared at the top of this branch, so a missing flag leaves them off.
                If Int01 = 1 And Total_help_CB_043.Enabled = True Then Total_help_CB_043.Checked = True
                If Int02 = 1 And Total_help_CB_044.Enabled = True Then Total_help_CB_044.Checked = True
                If Int03 = 1 And Total_help_CB_045.Enabled = True Then Total_help_CB_045.Checked = True
                If Int04 = 1 And Total_help_CB_046.Enabled = True Then Total_help_CB_046.Checked = True
                If Int05 = 1 And Total_help_CB_047.Enabled = True Then Total_help_CB_047.Checked = True
                If Dec01 = 1 And Total_help_CB_101.Enabled = True Then Total_help_CB_101.Checked = True

                CurrencyAPI_01_Txt.Text = FStrText01

            ElseIf StrComp(Trim(Setting_Tax_GroupBox.Name), FStr01) = 0 Then
                ' Rows keyed by Setting_Tax_GroupBox's Name carry the document-level switches.
                ' Each radio button or box is set to False and then raised to True only when its
                ' field is exactly 1.
                DocumentType_Set_CB.Text = FStr02
                'FStr02
                De_LedgerPosting_Yes_RadioButton.Checked = False
                If Val(FStr04) = 1 Then De_LedgerPosting_Yes_RadioButton.Checked = True
                'FStr04
                De_StockValidated_Yes_RadioButton.Checked = False
                If Val(FStr05) = 1 Then De_StockValidated_Yes_RadioButton.Checked = True
                'FStr05
                De_Document_In_RadioButton.Checked = False
                If Val(FStr06) = 1 Then De_Document_In_RadioButton.Checked = True
                'FStr06
                Help_PendingStatement_CheckBox.Checked = False
                If Val(FStr07) = 1 Then Help_PendingStatement_CheckBox.Checked = True
                'FStr07
                Ledge_Rounded_CB.Checked = False
                If Val(FStr08) = 1 Then Ledge_Rounded_CB.Checked = True
                'FStr08
                EWayorEInv_Btn.Enabled = False
                GST_E_Invoice_CB.Checked = False
                ' Enabled was set False just above, so EWayorEInv_Btn stays disabled unless the
                ' e-invoice flag or the e-way flag is 1.
                If Val(FStr11) = 1 Then
                    GST_E_Invoice_CB.Checked = True
                    EWayorEInv_Btn.Text = "E Inv"
                    EWayorEInv_Btn.Enabled = True
                End If
                'FStr11
                GST_DC_EWay_Bill.Checked = False
                ' This test runs after the e-invoice one. If FStr11 and FStr10 are both 1, the
                ' button ends up captioned "E Way".
                If Val(FStr10) = 1 Then
                    GST_DC_EWay_Bill.Checked = True
                    EWayorEInv_Btn.Text = "E Way"
                    EWayorEInv_Btn.Enabled = True
                End If
                'FStr10
                GSP_Production_Enable_Cbx.Checked = False
                If Val(FStr12) = 1 Then GSP_Production_Enable_Cbx.Checked = True
                'FStr12
                EinvoiceforCheckBox.Checked = False
                If Val(FStr13) = 1 Then EinvoiceforCheckBox.Checked = True
                'FStr13
                Main_DF_EBNo_CBx.Text = FStr14
                'FStr14
                Main_DF_EBDt_CBx.Text = FStr15
                'FStr15
                Main_DF_IRNNo_CBx.Text = FStr16
                'FStr16
                GSP_EmailID_TB.Text = FStr17
                'FStr17
                UPID_TB.Text = FStr18
                'FStr18
                GSP_TaxNA_NE_None_CBx.Text = FStr19
                'FStr19
                Set_Document_Type_CB.Text = FStr20
                'FStr20
                Field_for_Einvoice_RTB.Text = FStrText01
                'FStrText
                SODC_Control_Cbx.Checked = False
                If Val(FStr21) = 1 Then SODC_Control_Cbx.Checked = True
                'FStr21
                SODC_Selection_Cbx.Text = FStr22
                'FStr22
                DocumentType_Cbx.Text = FStr23
                'FStr23
                TransactionSubType_Cbx.Text = FStr24
                'FStr24
                De_TranMain_BG_ComboBox.Text = FStr25
                'FStr25
                De_ItemGrid_ComboBox.Text = FStr26
                'FStr26
                GST_CheckBox.Checked = False
                ' The ten numeric columns act as flags for ten more boxes, in column order:
                ' Int01..Int05, then Dec01..Dec05. Each flag is 1 for checked and anything else
                ' for unchecked.
                If Int01 = 1 Then GST_CheckBox.Checked = True
                De_Composite_Invoice_CB.Checked = False
                If Int02 = 1 Then De_Composite_Invoice_CB.Checked = True
                De_TariffASHSN_CheckBox1.Checked = False
                If Int03 = 1 Then De_TariffASHSN_CheckBox1.Checked = True
                Multi_HSN_CB.Checked = False
                If Int04 = 1 Then Multi_HSN_CB.Checked = True
                Default_HSN2nd.Checked = False
                If Int05 = 1 Then Default_HSN2nd.Checked = True
                De_ShowPriceSelection_CheckBox.Checked = False
                If Dec01 = 1 Then De_ShowPriceSelection_CheckBox.Checked = True
                De_PriceIncludedTax_CB.Checked = False
                If Dec02 = 1 Then De_PriceIncludedTax_CB.Checked = True
                HSNBaseInvoice_CheckBox.Checked = False
                If Dec03 = 1 Then HSNBaseInvoice_CheckBox.Checked = True
                De_RateHelp_CheckBox1.Checked = False
                If Dec04 = 1 Then De_RateHelp_CheckBox1.Checked = True
                HSNBaseNotBarcode_CheckBox.Checked = False
                If Dec05 = 1 Then HSNBaseNotBarcode_CheckBox.Checked = True

            ElseIf StrComp("Main_Inner_Tabpage-01", FStr01) = 0 Then
                ' The literal key "Main_Inner_Tabpage-01" marks the row that holds party
                ' selection, printed copies, copy labels, automation switches and grid font and
                ' row-height settings.
                De_RD_Customer.Checked = False
                If Val(FStr02) = 1 Then De_RD_Customer.Checked = True
                'FStr02
                De_RD_Vendor.Checked = False
                If Val(FStr03) = 1 Then De_RD_Vendor.Checked = True
                'FStr03
                De_RD_Department.Checked = False
                If Val(FStr04) = 1 Then De_RD_Department.Checked = True
                'FStr04
                De_RD_SelectNothing.Checked = False
                If Val(FStr05) = 1 Then De_RD_SelectNothing.Checked = True
                'FStr05
                De_Prn_Original.Checked = False
                If Val(FStr06) = 1 Then De_Prn_Original.Checked = True
                'FStr06
                De_Prn_Duplicate.Checked = False
                If Val(FStr07) = 1 Then De_Prn_Duplicate.Checked = True
                'FStr07
                De_Prn_Triplicate.Checked = False
                If Val(FStr08) = 1 Then De_Prn_Triplicate.Checked = True
                'FStr08
                De_Prn_Transporter.Checked = False
                If Val(FStr09) = 1 Then De_Prn_Transporter.Checked = True
                'FStr09
                De_Prn_Extra.Checked = False
                If Val(FStr10) = 1 Then De_Prn_Extra.Checked = True
                'FStr10
                De_Prn_BW_ORI_CB.Checked = False
                If Val(FStr11) = 1 Then De_Prn_BW_ORI_CB.Checked = True
                'FStr11
                De_Prn_BW_DUP_CB.Checked = False
                If Val(FStr12) = 1 Then De_Prn_BW_DUP_CB.Checked = True
                'FStr12
                De_Prn_BW_TRI_CB.Checked = False
                If Val(FStr13) = 1 Then De_Prn_BW_TRI_CB.Checked = True
                'FStr13
                De_Prn_BW_DUPE_CB.Checked = False
                If Val(FStr14) = 1 Then De_Prn_BW_DUPE_CB.Checked = True
                'FStr14
                De_Prn_BW_EXT_CB.Checked = False
                If Val(FStr15) = 1 Then De_Prn_BW_EXT_CB.Checked = True
                'FStr15
                De_Prn_Original_TextBox.Text = FStr16
                'FStr16
                De_Prn_Duplicate_TextBox.Text = FStr17
                'FStr17
                De_Prn_Triplicate_TextBox.Text = FStr18
                'FStr18
                De_Prn_Transporter_TextBox.Text = FStr19
                'FStr19
                De_Prn_Extra_TextBox.Text = FStr20
                'FStr20
                De_Auto_Unit_CheckBox.Checked = False
                If Val(FStr21) = 1 Then De_Auto_Unit_CheckBox.Checked = True
                'FStr21
                De_Auto_Discount_CheckBox.Checked = False
                If Val(FStr22) = 1 Then De_Auto_Discount_CheckBox.Checked = True
                'FStr22
                De_Auto_Tax_CheckBox.Checked = False
                If Val(FStr23) = 1 Then De_Auto_Tax_CheckBox.Checked = True
                'FStr23
                De_Auto_NextNo_CheckBox.Checked = False
                ' FStr25, FStr26 and FStr27 drive the next-number and serial-number boxes. FStr24
                ' is not read in this branch.
                If Val(FStr25) = 1 Then De_Auto_NextNo_CheckBox.Checked = True
                'FStr25
                De_Auto_NextNo_Save_CB.Checked = False
                If Val(FStr26) = 1 Then De_Auto_NextNo_Save_CB.Checked = True
                'FStr26
                De_Auto_SLNo_CheckBox.Checked = False
                If Val(FStr27) = 1 Then De_Auto_SLNo_CheckBox.Checked = True
                'FStr27
                FontSizeComboBox.Text = FStr28
                'FStr28
                FontNameComboBox.Text = FStr29
                'FStr29
                RowHeightTextBox.Text = FStr30
                'FStr30
                Enable_Tray_X_Qty_Calucalte_Cbx.Checked = False
                ' Int01 is the only numeric column used for this key.
                If Int01 = 1 Then Enable_Tray_X_Qty_Calucalte_Cbx.Checked = True

            ElseIf StrComp("Other_Inner_Setting-000", FStr01) = 0 Then
                ' The literal key "Other_Inner_Setting-000" marks the row with paired pick-list
                ' switches. Each flag checks both members of its pair, so PLS_ and PL_ boxes
                ' always load in the same state.
                PLS_POC_Cbx.Checked = False
                PL_POC_Cbx.Checked = False
                If Val(FStr02) = 1 Then
                    PLS_POC_Cbx.Checked = True
                    PL_POC_Cbx.Checked = True
                End If

                PLS_POV_Cbx.Checked = False
                PL_POV_Cbx.Checked = False
                If Val(FStr03) = 1 Then
                    PLS_POV_Cbx.Checked = True
                    PL_POV_Cbx.Checked = True
                End If
                PL_SOutDC_Cbx.Checked = False
                PL_OutDC_Cbx.Checked = False
                If Val(FStr04) = 1 Then
                    PL_SOutDC_Cbx.Checked = True
                    PL_OutDC_Cbx.Checked = True
                End If
                PLS_InDC_Cbx.Checked = False
                PL_InDC_Cbx.Checked = False
                If Val(FStr05) = 1 Then
                    PLS_InDC_Cbx.Checked = True
                    PL_InDC_Cbx.Checked = True
                End If
                'FStr06
                PLS_MonthBefore_CoBx.Text = CStr(4)
                ' The look-back defaults to 4. Any non-zero stored value replaces it, so "6" gives
                ' 6, while "" or "0" leaves 4.
                If Val(FStr06) = 0 Then
                Else
                    PLS_MonthBefore_CoBx.Text = CStr(Val(FStr06))
                End If


                PLS_Item02_V_ChBx.Checked = False
                If Val(FStr07) = 1 Then
                    PLS_Item02_V_ChBx.Checked = True
                End If

                PLS_Item03_V_ChBx.Checked = False
                If Val(FStr09) = 1 Then
                    PLS_Item03_V_ChBx.Checked = True
                End If
                Gross_With_Decimal_Cbx.Checked = False
                If Val(FStr10) = 1 Then Gross_With_Decimal_Cbx.Checked = True

                ' Text of three or more characters after trimming is taken as the default price
                ' choice. Anything shorter falls back to the literal item "Nothing".
                If Len(Trim(FStr16)) > 2 Then
                    De_PriceDefault_ComboBox.Text = FStr16
                Else
                    De_PriceDefault_ComboBox.Text = "Nothing"
                End If
                ' UnitComboBox gets the first three characters of the UQC value, so "ABC-XYZ"
                ' yields "ABC". Three characters or fewer change neither box.
                If Len(FStr17) > 3 Then
                    UQC_ComboBox.Text = FStr17
                    UnitComboBox.Text = Mid(UQC_ComboBox.Text, 1, 3)
                End If

                ' All six print-method values are checked against PrintMethod_Cbx_01's item list
                ' before they are assigned to their own boxes. A value missing from that list
                ' leaves the target box unchanged. FindStringExact returns ListBox.NoMatches (-1)
                ' when no item matches.
                If PrintMethod_Cbx_01.FindStringExact(Trim(FStr18)) <> ListBox.NoMatches Then
                    PrintMethod_Cbx_01.Text = Trim(FStr18)
                End If
                If PrintMethod_Cbx_01.FindStringExact(Trim(FStr19)) <> ListBox.NoMatches Then
                    PrintMethod_Cbx_02.Text = Trim(FStr19)
                End If
                If PrintMethod_Cbx_01.FindStringExact(Trim(FStr20)) <> ListBox.NoMatches Then
                    PrintMethod_Cbx_03.Text = Trim(FStr20)
                End If
                If PrintMethod_Cbx_01.FindStringExact(Trim(FStr21)) <> ListBox.NoMatches Then
                    PrintMethod_Cbx_04.Text = Trim(FStr21)
                End If
                If PrintMethod_Cbx_01.FindStringExact(Trim(FStr22)) <> ListBox.NoMatches Then
                    PrintMethod_Cbx_05.Text = Trim(FStr22)
                End If
                If PrintMethod_Cbx_01.FindStringExact(Trim(FStr23)) <> ListBox.NoMatches Then
                    PrintMethod_Cbx_06.Text = Trim(FStr23)
                End If

                ' The dual back colour is taken as trimmed text and is not checked against the
                ' combo's items.
                DualBackColor_CB.Text = Trim(FStr24)

                ' This flag only turns the box on. When FStr25 is not 1, RemainStockAdjust_Cbx
                ' keeps whatever state it already had.
                If Val(FStr25) = 1 Then RemainStockAdjust_Cbx.Checked = True

                ' The branch name must equal an item added from the branch grid at the top of this
                ' method, or the empty entry, for the combo to show it as a selection.
                BranchChange_Cbx.Text = FStr26

                ' DualColorRow_CheckBox is forced on whenever this key's row is present,
                ' regardless of any stored field.
                DualColorRow_CheckBox.Checked = True

                ProductVsCustomer_CB.Checked = False
                ' Int03 is the only numeric column read for this key.
                If Int03 = 1 Then ProductVsCustomer_CB.Checked = True

            End If
        Next

        ' No Other Main setting saved yet: party, direction, stock and ledger switches come from
        ' the document's Transaction menu row (dm_transaction_main) as the start-up seeds it, and
        ' the tax method is the first one (its accounts are seeded as Tax_Main_Setting rows).
        If OtherMainSetting_DataGridView.Rows.Count <= 1 Then
            ' Current_Master.Text loses every "Transaction-" occurrence before it is used as the
            ' Title, so "Transaction-X" is looked up as "X". Both values travel as parameters, not
            ' spliced text.
            Dim Doc As DataTable = Param_Table("SELECT To_From, Stock_Validated, LedgerPosting FROM dm_transaction_main WHERE clientID=@p0 AND Title=@p1", ClientID_Module, Current_Master.Text.Replace("Transaction-", ""))
            If Doc.Rows.Count > 0 Then
                ' Concatenating a field with "" turns DBNull into an empty string, so a null
                ' column makes each StrComp test fail instead of raising. Each pair is set as
                ' exact opposites, so exactly one radio in each pair is checked.
                De_RD_Vendor.Checked = StrComp(Doc.Rows(0)("To_From") & "", "Vendor") = 0 : De_RD_Customer.Checked = Not De_RD_Vendor.Checked
                De_Document_In_RadioButton.Checked = StrComp(Doc.Rows(0)("Stock_Validated") & "", "In") = 0 : De_Document_Out_RadioButton.Checked = Not De_Document_In_RadioButton.Checked
                ' Stock validation is "Yes" for every value except "None", so "In" and "Out" both
                ' turn it on. In/Out direction is decided separately on the line above.
                De_StockValidated_Yes_RadioButton.Checked = StrComp(Doc.Rows(0)("Stock_Validated") & "", "None") <> 0 : De_StockValidated_No_RadioButton.Checked = Not De_StockValidated_Yes_RadioButton.Checked
                De_LedgerPosting_Yes_RadioButton.Checked = StrComp(Doc.Rows(0)("LedgerPosting") & "", "Yes") = 0 : De_LedgerPosting_No_RadioButton.Checked = Not De_LedgerPosting_Yes_RadioButton.Checked
                TaxMethod_CB.SelectedIndex = 0
            End If
        End If

        ' V is reused here as the row index for Total_Main_DG. It is bumped once before each added
        ' row, so index V always addresses the row just added.
        V = 0

        ' The grid is rebuilt from scratch, with 28 entries in a fixed order that the sort below
        ' then replaces. Each row holds the checkbox caption in TG_ADName as a stable lookup name.
        ' TG_Name holds the display name, TG_Priority the numeric sort key, TG_DBName the text
        ' box's Tag and, for the tax rows, TG_AcNo.
        With Total_Main_DG
            .Rows.Clear()
            ' After Clear, Rows.Add(1) appends one row. When a new-row placeholder exists, the row
            ' goes in ahead of it, so it still lands at index V.
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_01.Text
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_01.Text
            ' Val makes an empty or non-numeric priority 0, so such entries sort to the top of the
            ' list.
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_01.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_01.Tag

            ' A checked entry shows its custom caption, but only when that caption is non-blank
            ' after trimming. Otherwise TG_Name keeps the checkbox text. An unchecked entry's row
            ' stays in the grid but is hidden, so it still takes part in sorting and in the RNo_
            ' positions.
            If Total_help_CB_01.Checked = True Then
                If Len(Trim(Total_help_TB_01.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_01.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_022.Text
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_022.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_022.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_022.Tag
            If Total_help_CB_022.Checked = True Then
                If Len(Trim(Total_help_TB_022.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_022.Text

            Else

                .Rows(V).Visible = False
            End If
            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_02.Text
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_02.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_02.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_02.Tag
            If Total_help_CB_02.Checked = True Then
                If Len(Trim(Total_help_TB_02.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_02.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_03.Text
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_03.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_03.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_03.Tag
            If Total_help_CB_03.Checked = True Then
                If Len(Trim(Total_help_TB_03.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_03.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_031.Text
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_031.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_031.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_031.Tag
            If Total_help_CB_031.Checked = True Then
                If Len(Trim(Total_help_TB_031.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_031.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_032.Text
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_032.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_032.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_032.Tag
            If Total_help_CB_032.Checked = True Then
                If Len(Trim(Total_help_TB_032.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_032.Text

            Else

                .Rows(V).Visible = False
            End If
            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_033.Text
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_033.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_033.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_033.Tag
            If Total_help_CB_033.Checked = True Then
                If Len(Trim(Total_help_TB_033.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_033.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_04.Text
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_04.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_04.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_04.Tag
            If Total_help_CB_04.Checked = True Then
                If Len(Trim(Total_help_TB_04.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_04.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            ' The seven Total_help_CB_041..047 rows also take an account from Tax01CB..Tax07CB.
            ' These rows carry TG_AcNo for their tax entries, while rows such as CB_01 and CB_10
            ' leave it empty.
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_041.Text     'Sales Order Amount tax01
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_041.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_041.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_041.Tag
            .Rows(V).Cells(TG_AcNo.Name).Value = Tax01CB.Text

            If Total_help_CB_041.Checked = True Then
                If Len(Trim(Total_help_TB_041.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_041.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_042.Text   'Sales Order Amount tax02
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_042.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_042.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_042.Tag
            .Rows(V).Cells(TG_AcNo.Name).Value = Tax02CB.Text

            If Total_help_CB_042.Checked = True Then
                If Len(Trim(Total_help_TB_042.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_042.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_043.Text 'Sales Order Amount tax03
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_043.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_043.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_043.Tag
            .Rows(V).Cells(TG_AcNo.Name).Value = Tax03CB.Text

            If Total_help_CB_043.Checked = True Then
                If Len(Trim(Total_help_TB_043.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_043.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_044.Text    'Sales Order Amount tax04
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_044.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_044.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_044.Tag
            .Rows(V).Cells(TG_AcNo.Name).Value = Tax04CB.Text

            If Total_help_CB_044.Checked = True Then
                If Len(Trim(Total_help_TB_044.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_044.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_045.Text     'Sales Order Amount tax05
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_045.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_045.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_045.Tag
            .Rows(V).Cells(TG_AcNo.Name).Value = Tax05CB.Text

            If Total_help_CB_045.Checked = True Then
                If Len(Trim(Total_help_TB_045.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_045.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_046.Text     'Sales Order Amount tax06
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_046.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_046.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_046.Tag
            .Rows(V).Cells(TG_AcNo.Name).Value = Tax06CB.Text

            If Total_help_CB_046.Checked = True Then
                If Len(Trim(Total_help_TB_046.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_046.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_047.Text      'Sales Order Amount tax07
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_047.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_047.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_047.Tag
            .Rows(V).Cells(TG_AcNo.Name).Value = Tax07CB.Text

            If Total_help_CB_047.Checked = True Then
                If Len(Trim(Total_help_TB_047.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_047.Text

            Else

                .Rows(V).Visible = False
            End If

            '5 Addition Tax

            V = V + 1
            .Rows.Add(1)
            ' The rows for Total_help_CB_05..CB_09 take their accounts from Tax1CB..Tax5CB, a
            ' different set of combos from the Tax01CB..Tax07CB used above.
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_05.Text     'Addition tax 01
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_05.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_05.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_05.Tag
            .Rows(V).Cells(TG_AcNo.Name).Value = Tax1CB.Text

            If Total_help_CB_05.Checked = True Then
                If Len(Trim(Total_help_TB_05.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_05.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_06.Text   'Addition tax 02 or Insurance
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_06.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_06.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_06.Tag
            .Rows(V).Cells(TG_AcNo.Name).Value = Tax2CB.Text

            If Total_help_CB_06.Checked = True Then
                If Len(Trim(Total_help_TB_06.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_06.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_07.Text  'Addition tax 03 or Insurance
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_07.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_07.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_07.Tag
            .Rows(V).Cells(TG_AcNo.Name).Value = Tax3CB.Text

            If Total_help_CB_07.Checked = True Then
                If Len(Trim(Total_help_TB_07.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_07.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_08.Text 'Addition tax 04 or Insurance
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_08.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_08.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_08.Tag
            .Rows(V).Cells(TG_AcNo.Name).Value = Tax4CB.Text

            If Total_help_CB_08.Checked = True Then
                If Len(Trim(Total_help_TB_08.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_08.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_09.Text 'Addition tax 05 or Insurance
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_09.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_09.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_09.Tag
            .Rows(V).Cells(TG_AcNo.Name).Value = Tax5CB.Text

            If Total_help_CB_09.Checked = True Then
                If Len(Trim(Total_help_TB_09.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_09.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_10.Text
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_10.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_10.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_10.Tag
            If Total_help_CB_10.Checked = True Then
                If Len(Trim(Total_help_TB_10.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_10.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_101.Text
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_101.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_101.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_101.Tag
            If Total_help_CB_101.Checked = True Then
                If Len(Trim(Total_help_TB_101.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_101.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_11.Text
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_11.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_11.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_11.Tag
            ' Rows CB_11 through CB_14 carry fixed account-number literals instead of a value read
            ' from a control. Changing one of these numbers changes the account the row carries
            ' for every document.
            .Rows(V).Cells(TG_AcNo.Name).Value = "32103"
            If Total_help_CB_11.Checked = True Then
                If Len(Trim(Total_help_TB_11.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_11.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_12.Text
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_12.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_12.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_12.Tag
            .Rows(V).Cells(TG_AcNo.Name).Value = "32104"
            If Total_help_CB_12.Checked = True Then
                If Len(Trim(Total_help_TB_12.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_12.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_13.Text
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_13.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_13.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_13.Tag
            .Rows(V).Cells(TG_AcNo.Name).Value = "32101"
            If Total_help_CB_13.Checked = True Then
                If Len(Trim(Total_help_TB_13.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_13.Text

            Else

                .Rows(V).Visible = False
            End If
            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_14.Text
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_14.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_14.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_14.Tag
            .Rows(V).Cells(TG_AcNo.Name).Value = "32102"
            If Total_help_CB_14.Checked = True Then
                If Len(Trim(Total_help_TB_14.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_14.Text

            Else

                .Rows(V).Visible = False
            End If
            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_15.Text
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_15.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_15.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_15.Tag
            If Total_help_CB_15.Checked = True Then
                If Len(Trim(Total_help_TB_15.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_15.Text

            Else

                .Rows(V).Visible = False
            End If

            V = V + 1
            .Rows.Add(1)
            .Rows(V).Cells(TG_ADName.Name).Value = Total_help_CB_16.Text
            .Rows(V).Cells(TG_Name.Name).Value = Total_help_CB_16.Text
            .Rows(V).Cells(TG_Priority.Name).Value = Val(Priorty_TB_16.Text)
            .Rows(V).Cells(TG_DBName.Name).Value = Total_help_TB_16.Tag
            If Total_help_CB_16.Checked = True Then
                If Len(Trim(Total_help_TB_16.Text)) > 0 Then .Rows(V).Cells(TG_Name.Name).Value = Total_help_TB_16.Text

            Else

                .Rows(V).Visible = False
            End If

            ' The rows are sorted by the numeric priority column, lowest first, so the fixed
            ' insertion order above no longer decides placement. For example, priorities 1 for
            ' CB_01, 2 for CB_02 and 3 for CB_022 order them CB_01, CB_02, CB_022. The ordering of
            ' rows with equal priority is not fixed by this method.
            .Sort(.Columns("TG_Priority"), System.ComponentModel.ListSortDirection.Ascending)


            ' The list box mirrors the sorted grid's TG_ADName values, hidden rows included. Its
            ' index for each entry therefore matches that entry's row index in Total_Main_DG.
            Total_Main_ListBox.Items.Clear()
            Dim X01 As Integer
            X01 = 0

            ' The bound RowCount - 2 matches the placeholder handling used in the settings loop.
            ' Each row above it contributes one list item, in sorted order.
            For V = 0 To .RowCount - 2

                Total_Main_ListBox.Items.Add(.Rows(V).Cells(TG_ADName.Name).Value)

            Next

        End With

        ' Each RNo_ box receives its entry's position in the sorted order. In the example above,
        ' RNo_01 = 0, RNo_02 = 1 and RNo_022 = 2. Lookup goes by checkbox caption, so custom names
        ' in TG_Name do not affect it. FindStringExact ignores case and returns the first match,
        ' so two entries sharing a caption both get the first index, and a caption not in the list
        ' gives -1.
        RNo_01.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_01.Text))
        RNo_022.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_022.Text))
        RNo_02.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_02.Text))
        RNo_03.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_03.Text))

        RNo_031.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_031.Text))
        RNo_032.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_032.Text))
        RNo_033.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_033.Text))

        RNo_04.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_04.Text))
        RNo_041.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_041.Text))
        RNo_042.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_042.Text))
        RNo_043.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_043.Text))
        RNo_044.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_044.Text))
        RNo_045.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_045.Text))
        RNo_046.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_046.Text))
        RNo_047.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_047.Text))


        ' These seven entries were inserted after the Sales Order tax rows, but their positions
        ' here come only from the sort.
        RNo_05.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_05.Text))
        RNo_06.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_06.Text))
        RNo_07.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_07.Text))
        RNo_08.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_08.Text))
        RNo_09.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_09.Text))
        RNo_10.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_10.Text))
        RNo_101.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_101.Text))


        ' These positions, like all the RNo_ values above, are read from the list built after
        ' sorting. They must stay below the With block, since the list box is empty until it is
        ' filled.
        RNo_11.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_11.Text))
        RNo_12.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_12.Text))
        RNo_13.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_13.Text))
        RNo_14.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_14.Text))
        RNo_15.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_15.Text))
        RNo_16.Text = CStr(Total_Main_ListBox.FindStringExact(Total_help_CB_16.Text))

        ' This copy runs after the load loop, so the checkboxes show the saved copy labels. When
        ' no "Main_Inner_Tabpage-01" row exists, they show whatever the text boxes already held.
        De_OP_1_CheckBox.Text = De_Prn_Original_TextBox.Text
        De_OP_2_CheckBox.Text = De_Prn_Duplicate_TextBox.Text
        De_OP_3_CheckBox.Text = De_Prn_Triplicate_TextBox.Text
        De_OP_4_CheckBox.Text = De_Prn_Transporter_TextBox.Text
        De_OP_5_CheckBox.Text = De_Prn_Extra_TextBox.Text

    End Sub

End Class
