' Runs the manufacturing documents on the Manufacturer form: it starts a new document for the
' transaction kind shown in Current_Master, numbers it, saves its header and its minus and plus
' item grids, and refreshes item stock totals. New_DC_Btn_Click resets the grids through one of
' the *_Execute helpers, which take the next number from Get_Continue_No. Save_DC_Btn_Click calls
' Save_md_transaction_Main first, which replaces the header and clears item rows under one
' UniqueKey; the grid savers run afterwards, and then ALLView's worker is started. Query results
' are shared through ALLDG_01_table, which Execute_Querry_With_Error fills and a grid is bound to
' before its rows are read. Get_Total_Stock and BackgroundWorker1 total stock per item code from
' emd_transaction_items; the worker writes those totals into dm_itemtable.Stock.
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports Charting = System.Windows.Forms.DataVisualization.Charting
Imports MySql.Data.MySqlClient

Partial Public Class Manufacturer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sums stock for one item code over the transaction rows of the current client and company.
    ''' The return type is undeclared, so it is Object: 0 when no usable row comes back, otherwise
    ''' Val of the sum.
    ''' </summary>
    Public Function Get_Total_Stock(ItemCodeMa As String)
        Dim return_value As Object = 0

        ' The stock timer is switched off on every call, and nothing in this method switches it
        ' back on.
        ALL_Stk_Timer.Enabled = False
        Dim D1 As String = DataBaseName_Module
        Dim T1 As String = emd_transaction_items_Module
        Dim F1 As String = " * "
        ' Only the item code is escaped. CompanyID passes through Val, so a non-numeric module
        ' value filters on company 0.
        Dim W1 As String = "SELECT SUM(stock)  from " & T1 & "  where clientid='" & ClientID_Module & "' and   CompanyID=" & Val(CompanyID_Module) & "   and   ItemCode ='" & MySqlHelper.EscapeString(ItemCodeMa) & "' "
        Execute_Querry_With_Error(DataBaseName_Module, W1, 1)
        Temp_DG_2.DataSource = ALLDG_01_table
        ' A RowCount of 2 means one result row plus the grid's trailing new row. An aggregate
        ' without GROUP BY returns one row, so any other count leaves the result at 0.
        If Temp_DG_2.RowCount = 2 Then
            ' The cell is found by the literal heading "SUM(stock)" because the query gives no
            ' alias; adding an alias means renaming it here too. SUM is NULL when the item has no
            ' rows, and then 0 is returned.
            If IsDBNull(Temp_DG_2.Rows(0).Cells("SUM(stock)").Value) Then
            Else
                return_value = Val(Temp_DG_2.Rows(0).Cells("SUM(stock)").Value)
            End If
        Else
        End If

        Return return_value
    End Function
    ''' <summary>
    ''' DoWork only reports progress. The queries run in ProgressChanged, which the BackgroundWorker
    ''' raises on the form's thread, and ReportProgress needs WorkerReportsProgress to be enabled.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        BackgroundWorker1.ReportProgress(1)
    End Sub
    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged

        Dim D1 As String = DataBaseName_Module
        Dim T1 As String = emd_transaction_items_Module
        Dim F1 As String = " Stock, ItemCode "
        ' Gives one row per item code holding the total stock for the current client and company.
        Dim W1 As String = "SELECT SUM(Stock) as Stock ,ItemCode  from " & T1 & "  where clientid='" & ClientID_Module & "' and   CompanyID=" & Val(CompanyID_Module) & " Group by ItemCode "
        Execute_Querry_With_Error(DataBaseName_Module, W1, 1)
        BG_DG.DataSource = ALLDG_01_table

        Dim For_ItemCode_US As String = ""
        Dim Stk_Qty As Double = 0

        ' Second phase: the target becomes dm_itemtable, and W1 is reused to collect one UPDATE
        ' per item.
        T1 = " dm_itemtable "
        W1 = ""
        ' The loop stops at Count - 2 to skip the grid's new row. Rows with a NULL total are
        ' skipped, so that item's stored Stock stays as it was. Example: totals A=5 and B=-2 build
        ' "Update dm_itemtable Set Stock = '5' WHERE ItemCode ='A';" followed by the same for B
        ' with '-2'.
        For Ro As Integer = 0 To BG_DG.Rows.Count - 2
            If IsDBNull(BG_DG.Rows(Ro).Cells("Stock").Value) Then
            Else
                For_ItemCode_US = Trim(BG_DG.Rows(Ro).Cells("ItemCode").Value)
                Stk_Qty = Val(BG_DG.Rows(Ro).Cells("Stock").Value)
                W1 = W1 & " Update " & T1 & "  Set Stock = '" & Stk_Qty & "' WHERE ItemCode ='" & MySqlHelper.EscapeString(For_ItemCode_US) & "';"
            End If
        Next
        ' The whole batch goes in one call, and only when at least one update was built.
        If Len(W1) > 0 Then
            Execute_Querry_With_Error(DataBaseName_Module, W1, 1)
        End If

    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        MessageBox.Show("Work completed")
    End Sub
    Private Sub New_DC_Btn_Click(sender As Object, e As EventArgs) Handles New_DC_Btn.Click

        FinancialYear_LB.Text = Financial_Year_Module

        Mat_Manipulate_CB.Text = ""
        ' StrComp with Binary needs an exact, case-sensitive match of the mode text. Unmatched
        ' text gets no new number but still hides the panels below.
        If StrComp("Direct Conversion", Current_Master.Text, CompareMethod.Binary) = 0 Then
            PageSave = 0
            SJ_NewButton_Execute()
        ElseIf StrComp("Norms Conversion", Current_Master.Text, CompareMethod.Binary) = 0 Then
            PageSave = 0
            SJ_Norms_Execute()
        ElseIf StrComp("Process Machining", Current_Master.Text, CompareMethod.Binary) = 0 _
        Or StrComp("Process Vendor - Outward", Current_Master.Text, CompareMethod.Binary) = 0 _
        Or StrComp("Process Vendor - Inward", Current_Master.Text, CompareMethod.Binary) = 0 Then

            PageSave = 0
            SelectMinusPlus_Cbx.Text = "BOTH"
            Mat_Manipulate_CB.Text = "PROCESS TO PROCESS"
            ' Only direct children of CV_Panel are cleared; boxes inside nested containers keep
            ' their values.
            For Each Ctrl As Control In CV_Panel.Controls
                If TypeOf Ctrl Is TextBox Then
                    Ctrl.Text = Nothing
                End If
                If TypeOf Ctrl Is ComboBox Then
                    Ctrl.Text = Nothing
                End If
            Next
            ' The location defaults are set after SJ_Process_Execute. Machining gives
            ' Plant-Main/Plant-Main, Inward gives Vendor/Plant-Main, and Outward gives
            ' Plant-Main/Vendor.
            SJ_Process_Execute()
            If StrComp("Process Machining", Current_Master.Text, CompareMethod.Binary) = 0 Then
                Process_At_Cbx.Text = "Plant-Main"
                Process_ToFrom_Cbx.Text = "Plant-Main"
            ElseIf StrComp("Process Vendor - Inward", Current_Master.Text, CompareMethod.Binary) = 0 Then
                Process_At_Cbx.Text = "Vendor"
                Process_ToFrom_Cbx.Text = "Plant-Main"
            ElseIf StrComp("Process Vendor - Outward", Current_Master.Text, CompareMethod.Binary) = 0 Then
                Process_At_Cbx.Text = "Plant-Main"
                Process_ToFrom_Cbx.Text = "Vendor"
            End If
        End If

        CustListGroupBox2.Visible = False
        Process_GroupBox.Visible = False
        CellMa_Minus.Visible = False : CellMa_Plus.Visible = False

    End Sub
    ''' <summary>
    ''' Same steps as SJ_NewButton_Execute: the number comes from Get_Continue_No before both grids
    ''' are emptied, and SelectMinusPlusMa runs last.
    ''' </summary>
    Private Sub SJ_Process_Execute()
        SJ_No.Text = Get_Continue_No(SJ_No.Name)
        SJ_No_LB.Text = SJ_No.Text

        SJ_Minus_DG.Rows.Clear()
        SJ_Plus_DG.Rows.Clear()

        SJ_DateTimePicker.Value = Now()

        SelectMinusPlusMa()
    End Sub

    Private Sub SJ_NewButton_Execute()
        SJ_No.Text = Get_Continue_No(SJ_No.Name)
        SJ_No_LB.Text = SJ_No.Text

        SJ_Minus_DG.Rows.Clear()
        SJ_Plus_DG.Rows.Clear()
        SJ_DateTimePicker.Value = Now()
        SelectMinusPlusMa()
    End Sub

    ''' <summary>
    ''' Differs from the other two helpers only in leaving SJ_Minus_Panel disabled.
    ''' </summary>
    Private Sub SJ_Norms_Execute()
        SJ_No.Text = Get_Continue_No(SJ_No.Name)
        SJ_No_LB.Text = SJ_No.Text

        SJ_Minus_DG.Rows.Clear()
        SJ_Plus_DG.Rows.Clear()
        SJ_DateTimePicker.Value = Now()
        SJ_Minus_Panel.Enabled = False
        SelectMinusPlusMa()
    End Sub
    ''' <summary>
    ''' Returns the highest No_ in md_Manufacturer_Main for this transaction kind, client and
    ''' company plus 1. TName is not read.
    ''' </summary>
    Public Function Get_Continue_No(ByVal TName As String)
        Dim return_value As Object = 1
        Dim df As String = " md_Manufacturer_Main "
        Dim vf As String = "Select max(No_) as MaxDCNO from "
        Dim cf As String = " Where  Transaction_1='" & Current_Master.Text & "' and clientID='" & ClientID_Module & "' and CompanyID=" & Val(CompanyID_Module) & " and Financial_Year='" & Financial_Year_Module & "'   "

        If StrComp("Process Machining", Current_Master.Text, CompareMethod.Binary) = 0 _
                Or StrComp("Process Vendor - Outward", Current_Master.Text, CompareMethod.Binary) = 0 _
                Or StrComp("Process Vendor - Inward", Current_Master.Text, CompareMethod.Binary) = 0 Then
            ' Process modes drop the financial-year filter, so their numbering continues across
            ' years. This matches Save_md_transaction_Main, which leaves the year out of their
            ' UniqueKey.
            cf = " Where  Transaction_1='" & Current_Master.Text & "' and clientID='" & ClientID_Module & "' and CompanyID=" & Val(CompanyID_Module) & " "
        End If
        cf = vf & df & cf
        Execute_Querry_With_Error(DataBaseName_Module, cf, 1)
        Temp_DG.DataSource = ALLDG_01_table
        ' If the highest number is 41 the result is 42. With no matching rows MAX is NULL, and the
        ' default of 1 stays.
        If Temp_DG.RowCount = 2 And Not IsDBNull(Temp_DG.Rows(0).Cells("MaxDCNO").Value) Then
            return_value = Val(Temp_DG.Rows(0).Cells("MaxDCNO").Value) + 1
        End If
        Return return_value
    End Function
    ''' <summary>
    ''' Polls the module-level change counter and calls Show_RM_SettingSave once per change, then
    ''' copies the value so later ticks do nothing until it changes again.
    ''' </summary>
    Private Sub ChangeTimer1_Tick(sender As Object, e As EventArgs) Handles ChangeTimer1.Tick
        If ProductData_Change_Transaction = ProductData_Change_Module Then
        Else
            Show_RM_SettingSave()
            ProductData_Change_Transaction = ProductData_Change_Module
        End If
    End Sub
    Private Sub Save_DC_Btn_Click(sender As Object, e As EventArgs) Handles Save_DC_Btn.Click
        If StrComp("Process Machining", Current_Master.Text, CompareMethod.Binary) = 0 _
                Or StrComp("Process Vendor - Outward", Current_Master.Text, CompareMethod.Binary) = 0 _
                Or StrComp("Process Vendor - Inward", Current_Master.Text, CompareMethod.Binary) = 0 Then
            Dim Equal_Qty_Ok As Boolean = True

            ' The checkbox is forced on before the check. Only PROCESS TO PROCESS must pass
            ' check_Equal_Item_Qty; other manipulations save without it.
            Equal_Item_Qty_Cbx.Checked = True
            If StrComp(Trim(Mat_Manipulate_CB.Text), "PROCESS TO PROCESS", CompareMethod.Binary) = 0 Then
                Equal_Qty_Ok = check_Equal_Item_Qty(1)
            End If
            If Equal_Qty_Ok Then
                Dim Data_Save_Date = SJ_DateTimePicker.Value.ToString("yyyy-MM-dd")
                ' Process modes skip CheckDateWithinFinancialYear, because Data_Save_Check is
                ' fixed at 1. This fits their numbering, which ignores the year.
                Dim Data_Save_Check As Integer = 1
                Dim Save_Yes_No As Integer = 0
                Dim return_msg As String = ""

                If Data_Save_Check = 1 Then
                    ' The header must be saved first, because it deletes the old header and item
                    ' rows under the UniqueKey. The stock list is emptied before the item saves so
                    ' that the later length test reflects only this save.
                    Save_md_transaction_Main()
                    For_Stock_Update_ItemCode_ListBox = ""

                    Dim Temp_TN As String = " einv_items "
                    DeleteRecord(Temp_TN)

                    Temp_TN = " md_manufacturer_items "
                    DeleteRecord(Temp_TN)

                    Dim Save_yes_no_I As Integer = 0
                    If StrComp("Process Machining", Current_Master.Text, CompareMethod.Binary) = 0 Then
                        ' Every path saves the minus grid with (1, -1) and the plus grid with (2,
                        ' 1).
                        Save_yes_no_I = Save_md_transaction_process_items(SJ_Minus_DG, 1, -1, Process_At_Cbx.Text, Process_ToFrom_Cbx.Text)
                        If Save_yes_no_I = 1 Then
                            return_msg = " Stock Minus - Saved "
                        End If
                        Save_yes_no_I = Save_md_transaction_process_items(SJ_Plus_DG, 2, 1, Process_At_Cbx.Text, Process_ToFrom_Cbx.Text)
                    ElseIf StrComp("Process Vendor - Outward", Current_Master.Text, CompareMethod.Binary) = 0 Then

                        Save_yes_no_I = Save_md_transaction_process_items(SJ_Minus_DG, 1, -1, Process_At_Cbx.Text, Process_ToFrom_Cbx.Text)
                        If Save_yes_no_I = 1 Then
                            return_msg = " Stock Minus - Saved "
                        End If

                        ' For the vendor modes the plus grid gets the two location values swapped
                        ' relative to the minus grid. Machining passes them in the same order.
                        Save_yes_no_I = Save_md_transaction_process_items(SJ_Plus_DG, 2, 1, Process_ToFrom_Cbx.Text, Process_At_Cbx.Text)
                    ElseIf StrComp("Process Vendor - Inward", Current_Master.Text, CompareMethod.Binary) = 0 Then
                        Save_yes_no_I = Save_md_transaction_process_items(SJ_Minus_DG, 1, -1, Process_At_Cbx.Text, Process_ToFrom_Cbx.Text)
                        If Save_yes_no_I = 1 Then
                            return_msg = " Stock Minus - Saved "
                        End If

                        Save_yes_no_I = Save_md_transaction_process_items(SJ_Plus_DG, 2, 1, Process_ToFrom_Cbx.Text, Process_At_Cbx.Text)
                    End If
                    ' Save_yes_no_I now holds the plus-grid result only. The minus result was
                    ' recorded in return_msg above.
                    If Save_yes_no_I = 1 Then
                        If Len(return_msg) > 0 Then
                            return_msg = return_msg & vbNewLine & " Stock PLus - Saved "
                        Else
                            return_msg = " Stock PLus - Saved "
                        End If
                    End If

                End If

                ' Matched without Trim, unlike the earlier check. PROCESS TO PROCESS adds nothing
                ' here. RM/FG TO PROCESS also writes the minus grid through
                ' Save_md_transaction_rmfg_items, and PROCESS TO RM/FG writes the plus grid.
                If StrComp(Mat_Manipulate_CB.Text, "PROCESS TO PROCESS", CompareMethod.Binary) = 0 Then

                ElseIf StrComp(Mat_Manipulate_CB.Text, "RM TO PROCESS", CompareMethod.Binary) = 0 _
                        Or StrComp(Mat_Manipulate_CB.Text, "FG TO PROCESS", CompareMethod.Binary) = 0 Then
                    Save_md_transaction_rmfg_items(SJ_Minus_DG, 1, -1)

                ElseIf StrComp(Mat_Manipulate_CB.Text, "PROCESS TO RM", CompareMethod.Binary) = 0 _
                        Or StrComp(Mat_Manipulate_CB.Text, "PROCESS TO FG", CompareMethod.Binary) = 0 Then
                    Save_md_transaction_rmfg_items(SJ_Plus_DG, 2, 1)
                ElseIf StrComp(Mat_Manipulate_CB.Text, "FG TO PROCESS", CompareMethod.Binary) = 0 _
                       Or StrComp(Mat_Manipulate_CB.Text, "FG TO PROCESS", CompareMethod.Binary) = 0 Then
                    Save_md_transaction_rmfg_items(SJ_Minus_DG, 1, -1)

                ElseIf StrComp(Mat_Manipulate_CB.Text, "PROCESS TO FG", CompareMethod.Binary) = 0 _
                        Or StrComp(Mat_Manipulate_CB.Text, "PROCESS TO FG", CompareMethod.Binary) = 0 Then
                    MsgBox(22222222)
                    Save_md_transaction_rmfg_items(SJ_Plus_DG, 2, 1)
                Else

                End If
                ' Print data is produced only for Process Vendor - Outward.
                If StrComp("Process Vendor - Outward", Current_Master.Text, CompareMethod.Binary) = 0 Then
                    Save_For_Transaction_print_Out()
                End If
                ' As the stock journal below: saved items have ALLView's worker recount dm_itemtable.Stock.
                If Len(Trim(For_Stock_Update_ItemCode_ListBox)) > 0 And Not ALLView.PubBackgroundWorker1.IsBusy Then ALLView.PubBackgroundWorker1.RunWorkerAsync()
                If Len(return_msg) > 0 Then
                    MsgBox(return_msg)
                Else
                    MsgBox(" No DATA are available to Saved ")
                End If

            Else

            End If


        Else
            Dim Data_Save_Date = SJ_DateTimePicker.Value.ToString("yyyy-MM-dd")
            ' Outside process modes the date must fall in the financial year. Any result other
            ' than 1 saves nothing and shows no message.
            Dim Data_Save_Check As Integer = CheckDateWithinFinancialYear(Data_Save_Date)
            Dim Save_Yes_No As Integer = 0
            Dim return_msg As String = ""

            If Data_Save_Check = 1 Then
                Save_md_transaction_Main()
                For_Stock_Update_ItemCode_ListBox = ""

                Dim Temp_TN As String = " einv_items "
                DeleteRecord(Temp_TN)

                Temp_TN = " md_manufacturer_items "
                DeleteRecord(Temp_TN)

                ' Same order as the process path: header, then a cleared stock list and item
                ' tables, then the minus grid followed by the plus grid.
                Save_Yes_No = Save_md_transaction_items(SJ_Minus_DG, 1, -1)
                If Save_Yes_No = 1 Then
                    return_msg = " Stock Minus - Saved "
                End If

                Save_Yes_No = Save_md_transaction_items(SJ_Plus_DG, 2, 1)
                If Save_Yes_No = 1 Then
                    If Len(return_msg) > 0 Then
                        return_msg = return_msg & vbNewLine & " Stock PLus - Saved "
                    Else
                        return_msg = " Stock PLus - Saved "
                    End If
                End If

                If Len(return_msg) > 0 Then
                    ' The recount starts only when the item savers collected at least one item
                    ' code.
                    If Len(Trim(For_Stock_Update_ItemCode_ListBox)) > 0 Then
                        ALLView.PubBackgroundWorker1.WorkerReportsProgress = True
                        ALLView.PubBackgroundWorker1.RunWorkerAsync()

                    End If

                    MsgBox(return_msg)
                    ' Answering Yes reuses the New button's handler, which clears the grids and
                    ' fetches the next number.
                    Dim result As DialogResult = MessageBox.Show("Want to Contiune New - " & Current_Master.Text, " New Data ", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                    If result = DialogResult.Yes Then
                        New_DC_Btn.PerformClick()
                    End If
                Else
                    MsgBox(" No DATA are available to Saved ")
                End If
            Else

            End If
        End If
    End Sub
    ''' <summary>
    ''' Writes the header row of the current document, keyed by UniqueKey, replacing any earlier
    ''' save of the same document. It also removes that document's rows from emd_transaction_items.
    ''' It always returns CriticalSTatus, which stays 0.
    ''' </summary>
    Public Function Save_md_transaction_Main()

        Dim QuerryTemp As String = ""
        'Fields values Collection

        Dim GetVName As String = ""

        Dim FieldName_Val() As String

        Dim Field_names_Collectn As String = ""
        Dim Fields_val_collectn As String = ""
        Dim Fieldscount As Integer = 0
        Dim C_ID_Q As String = ""
        Dim DebitLedger_Balancing As String = ""

        ' The key joins year, client, company, kind and number with "|-|". Process modes leave the
        ' year out, for example client C1, company 3, number 7 gives "C1|-|3|-|Process
        ' Machining|-|7".
        C_ID_Q = FinancialYear_LB.Text & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(SJ_No.Text)
        If (StrComp("Process Machining", Current_Master.Text, CompareMethod.Binary) = 0 _
                Or StrComp("Process Vendor - Outward", Current_Master.Text, CompareMethod.Binary) = 0 _
                Or StrComp("Process Vendor - Inward", Current_Master.Text, CompareMethod.Binary) = 0) Then
            C_ID_Q = ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(SJ_No.Text)

        End If
        Dim TNamex As String = Current_Master.Text
        Dim Select_Stock_Adj As String = "0"
        Dim Stock_Minus_PLus As Integer = -1
        Dim Date_X As Date = SJ_DateTimePicker.Value.ToString("yyyy-MM-dd")
        Dim No_X As Integer = Val(SJ_No.Text)

        Dim Transaction_2 As String = "Single-Component"
        Dim CriticalSTatus As Integer = 0

        ' Each column is written as name|=|'value', and the pairs are joined with |\n|.
        ' GetVariableName's result is split on |\n|, with column names taken from element 0 and
        ' values from element 1.
        QuerryTemp = " Dated|=|'" & Date_X.ToString("yyyy-MM-dd") & "'|\n| Transaction_1|=|'" & TNamex & "'|\n| Transaction_2|=|'" & Transaction_2 & "'|\n| No_|=|'" & No_X & "'|\n| From_Dated|=|'" & SJ_From_DTP.Value.ToString("yyyy-MM-dd HH:mm:ss") & "'|\n| To_Dated|=|'" & SJ_To_DTP.Value.ToString("yyyy-MM-dd HH:mm:ss") & "'|\n| CV_Code|=|'" & MySqlHelper.EscapeString(Cust_ID.Text) & "'|\n| Machine_ID|=|'" & MySqlHelper.EscapeString(SJ_MachineNo_CoBx.Text) & "'|\n| Material_Manipulate|=|'" & MySqlHelper.EscapeString(Mat_Manipulate_CB.Text) & "'|\n| Machine_Name|=|'" & MySqlHelper.EscapeString(SJ_MachineName_CoBx.Text) & "'|\n| EmpNo|=|'" & MySqlHelper.EscapeString(SJ_EmpNo_CoBx.Text) & "'|\n| EmpName|=|'" & MySqlHelper.EscapeString(SJ_EmpName_CoBx.Text) & "'|\n| ShiftPeriod|=|'" & MySqlHelper.EscapeString(SJ_Shift_Cobx.Text) & "'|\n| LoginID|=|'" & MySqlHelper.EscapeString(LoginPersonName.Text) & "'|\n| Process_At|=|'" & MySqlHelper.EscapeString(Process_At_Cbx.Text) & "'|\n| Process_ToFrom|=|'" & MySqlHelper.EscapeString(Process_ToFrom_Cbx.Text) & "'|\n| Companyid|=|'" & CompanyID_Module & "'|\n| Financial_Year|=|'" & Financial_Year_Module & "'|\n| UniqueKey|=|'" & C_ID_Q & "'|\n| ClientID|=|'" & ClientID_Module & "'"
        ' Fieldscount starts at 0, so this builds a single-row VALUES list.
        If Fieldscount = 0 Then
            GetVName = GetVariableName(QuerryTemp)
            FieldName_Val = GetVName.Split(New String() {"|\n|"}, StringSplitOptions.None)
            Field_names_Collectn = FieldName_Val(0)
            Fields_val_collectn = "(" & FieldName_Val(1) & ")"
            Fieldscount = 1
        Else
            GetVName = GetVariableName(QuerryTemp)
            FieldName_Val = GetVName.Split(New String() {"|\n|"}, StringSplitOptions.None)
            Fields_val_collectn = Fields_val_collectn & ",(" & FieldName_Val(1) & ")"
        End If

        Dim Tblname As String = "md_Manufacturer_Main"

        Dim DBName As String = DataBaseName_Module
        ' Deleting by UniqueKey before the INSERT makes a re-save of the same number replace its
        ' header instead of adding a second one.
        Dim Where_Condition As String = " Where Uniquekey='" & C_ID_Q & "'"
        Dim MYSQlquerry As String = "Delete  from  " & Tblname & Where_Condition
        QueryShowErrorMsg(DBName, MYSQlquerry)

        MYSQlquerry = "INSERT INTO " & LCase(Tblname) & " (" & Field_names_Collectn & ") VALUES " & Fields_val_collectn & ""
        QueryShowErrorMsg(DBName, MYSQlquerry)

        Tblname = emd_transaction_items_Module
        ' Item rows under the same key are removed here too, so the caller must save the item
        ' grids after this method and not before.
        QueryShowErrorMsg(DBName, "Delete  from  " & Tblname & Where_Condition)


        Return CriticalSTatus
    End Function

End Class
