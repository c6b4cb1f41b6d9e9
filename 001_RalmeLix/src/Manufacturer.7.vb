' Loads a saved manufacturing slip by its number into two item grids and a set of header controls,
' and steps that number forward or back. It also opens a draggable process panel for the selected
' product, which lists the product's process steps and can show summed vendor stock for one
' process. Navigation calls SJ_No_Leave_Data, which fills the item grids and then calls
' Show_md_transaction_Main for the header and customer details. Each query goes through
' Execute_Querry_With_Error, and the result is then read from the shared ALLDG_01_table by binding
' it to a grid. Records are matched on one Uniquekey string built from the module-level client,
' company and financial-year values, the master name and the slip number.
Option Explicit On
Imports MySql.Data.MySqlClient
Imports System.Math
Imports System.Text.RegularExpressions
Partial Public Class Manufacturer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills SJ_Minus_DG and SJ_Plus_DG with the item rows of the slip whose number is in SJ_No. If
    ''' no row matches, it starts a new slip instead of loading the header.
    ''' </summary>
    Private Sub SJ_No_Leave_Data()
        Dim SERVERNAME As String = DataBaseName_Module
        Dim DATABASETABLE As String = emd_transaction_items_Module
        ' The three process masters read md_manufacturer_items in place of the module-level item
        ' table.
        If StrComp("Process Machining", Current_Master.Text) = 0 Or StrComp("Process Vendor - Outward", Current_Master.Text) = 0 Or StrComp("Process Vendor - Inward", Current_Master.Text) = 0 Then
            DATABASETABLE = " md_manufacturer_items "
        End If
        Dim searchquerry As String = "Select * from "
        ' For example, year FY1, client C1, company K1, master "Stock" and slip "12" give
        ' "FY1|-|C1|-|K1|-|Stock|-|12". Val turns a non-numeric slip text such as "12a" into 12.
        Dim POCondition As String = Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(SJ_No.Text)
        ' The process masters leave the financial year out of the key, so their slip numbers match
        ' across years.
        If StrComp("Process Machining", Current_Master.Text) = 0 Or StrComp("Process Vendor - Outward", Current_Master.Text) = 0 Or StrComp("Process Vendor - Inward", Current_Master.Text) = 0 Then
            POCondition = ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(SJ_No.Text)
        End If
        Dim CalenderCondition As String = " Where  Uniquekey='" & POCondition & "'"
        Dim CalenderOrderBY As String = " "
        Dim i As Integer = 0
        Dim myQuerry As String = searchquerry & DATABASETABLE & CalenderCondition
        Call Execute_Querry_With_Error(DataBaseName_Module, myQuerry, 1)

        ' Loop bounds below run to Rows.Count - 2, which leaves out the trailing new-row entry of
        ' the bound grid. With no data rows the loop does not run.
        Temp_DG.DataSource = ALLDG_01_table
        Dim J As Integer = 0
        ' Both grids must be cleared first, because J and PL are used as row indexes and assume
        ' each Rows.Add lands at the next index from zero.
        SJ_Minus_DG.Rows.Clear()
        SJ_Plus_DG.Rows.Clear()
        SJ_Minus_GroupBox.Visible = True
        SJ_Plus_GroupBox.Visible = True
        Dim PL As Integer = 0
        For S = 0 To Temp_DG.Rows.Count - 2
            ' Var_Extra_1 decides the grid: 1 goes to the minus grid and 2 to the plus grid. Rows
            ' with any other value are not shown, but they still count as found and can still set
            ' the date.
            If Val(Temp_DG.Rows(S).Cells("Var_Extra_1").Value) = 1 Then
                With SJ_Minus_DG
                    .Rows.Add(1)
                    .Rows(J).Cells("ItemCode").Value = Temp_DG.Rows(S).Cells("ItemCode").Value
                    .Rows(J).Cells("ItemName").Value = Temp_DG.Rows(S).Cells("ItemName").Value
                    .Rows(J).Cells("Quantity").Value = Val(Temp_DG.Rows(S).Cells("Quantity").Value)
                    ' The minus grid takes its unit from Field3, while the plus grid below reads
                    ' the Unit column.
                    .Rows(J).Cells("Unit").Value = Temp_DG.Rows(S).Cells("Field3").Value
                    If Not IsDBNull(Temp_DG.Rows(S).Cells("Model").Value) Then .Rows(J).Cells("MTD").Value = Temp_DG.Rows(S).Cells("Model").Value
                    If Not IsDBNull(Temp_DG.Rows(S).Cells("Process_Stage").Value) Then .Rows(J).Cells("Process_Name").Value = Temp_DG.Rows(S).Cells("Process_Stage").Value
                    If Not IsDBNull(Temp_DG.Rows(S).Cells("Process").Value) Then .Rows(J).Cells("Process_No").Value = Val(Temp_DG.Rows(S).Cells("Process").Value)
                    J = J + 1
                End With
            ElseIf Val(Temp_DG.Rows(S).Cells("Var_Extra_1").Value) = 2 Then
                With SJ_Plus_DG
                    .Rows.Add(1)
                    .Rows(PL).Cells("ItemCode").Value = Temp_DG.Rows(S).Cells("ItemCode").Value
                    .Rows(PL).Cells("ItemName").Value = Temp_DG.Rows(S).Cells("ItemName").Value
                    .Rows(PL).Cells("Quantity").Value = Val(Temp_DG.Rows(S).Cells("Quantity").Value)
                    .Rows(PL).Cells("Unit").Value = Temp_DG.Rows(S).Cells("Unit").Value
                    If Not IsDBNull(Temp_DG.Rows(S).Cells("Model").Value) Then .Rows(PL).Cells("MTD").Value = Temp_DG.Rows(S).Cells("Model").Value
                    If Not IsDBNull(Temp_DG.Rows(S).Cells("Process_Stage").Value) Then .Rows(PL).Cells("Process_Name").Value = Temp_DG.Rows(S).Cells("Process_Stage").Value
                    If Not IsDBNull(Temp_DG.Rows(S).Cells("Process").Value) Then .Rows(PL).Cells("Process_No").Value = Val(Temp_DG.Rows(S).Cells("Process").Value)
                    PL = PL + 1
                End With
            End If
            ' i marks that at least one row matched, and the slip date comes from the first row
            ' only.
            If i = 0 Then
                i = 1
                SJ_DateTimePicker.Value = Temp_DG.Rows(S).Cells("Dated").Value
            End If
        Next

        ' No matching item row means the number is treated as a new slip, and the header query is
        ' skipped.
        If i = 0 Then
            'Record is not existing
            New_DC_Btn.PerformClick()
            Exit Sub
        End If
        Call Show_md_transaction_Main()
    End Sub
    ''' <summary>
    ''' Uses the same key rules as SJ_No_Leave_Data, but on md_Manufacturer_Main. It copies the
    ''' non-null header fields of the first matching row into the form controls.
    ''' </summary>
    Private Sub Show_md_transaction_Main()
        Dim SERVERNAME As String = DataBaseName_Module
        Dim DATABASETABLE As String = " md_Manufacturer_Main "
        Dim searchquerry As String = "Select * from "
        Dim POCondition As String = Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(SJ_No.Text)
        If StrComp("Process Machining", Current_Master.Text) = 0 Or StrComp("Process Vendor - Outward", Current_Master.Text) = 0 Or StrComp("Process Vendor - Inward", Current_Master.Text) = 0 Then
            POCondition = ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(SJ_No.Text)
        End If
        Dim CalenderCondition As String = " Where  Uniquekey='" & POCondition & "'"
        Dim CalenderOrderBY As String = " "
        Dim i As Integer = 0
        Dim myQuerry As String = searchquerry & DATABASETABLE & CalenderCondition
        Call Execute_Querry_With_Error(DataBaseName_Module, myQuerry, 1)

        Temp_DG.DataSource = ALLDG_01_table
        With Temp_DG
            For J = 0 To .Rows.Count - 2
                If Not IsDBNull(.Rows(J).Cells("Dated").Value) Then SJ_DateTimePicker.Value = Temp_DG.Rows(J).Cells("Dated").Value
                If Not IsDBNull(.Rows(J).Cells("From_Dated").Value) Then SJ_From_DTP.Value = Temp_DG.Rows(J).Cells("From_Dated").Value
                If Not IsDBNull(.Rows(J).Cells("To_Dated").Value) Then SJ_To_DTP.Value = Temp_DG.Rows(J).Cells("To_Dated").Value
                If Not IsDBNull(.Rows(J).Cells("Machine_ID").Value) Then SJ_MachineNo_CoBx.Text = Temp_DG.Rows(J).Cells("Machine_ID").Value
                If Not IsDBNull(.Rows(J).Cells("Material_Manipulate").Value) Then Mat_Manipulate_CB.Text = Temp_DG.Rows(J).Cells("Material_Manipulate").Value
                If Not IsDBNull(.Rows(J).Cells("Machine_Name").Value) Then SJ_MachineName_CoBx.Text = Temp_DG.Rows(J).Cells("Machine_Name").Value
                If Not IsDBNull(.Rows(J).Cells("EmpNo").Value) Then SJ_EmpNo_CoBx.Text = Temp_DG.Rows(J).Cells("EmpNo").Value
                If Not IsDBNull(.Rows(J).Cells("EmpName").Value) Then SJ_EmpName_CoBx.Text = Temp_DG.Rows(J).Cells("EmpName").Value
                If Not IsDBNull(.Rows(J).Cells("ShiftPeriod").Value) Then SJ_Shift_Cobx.Text = Temp_DG.Rows(J).Cells("ShiftPeriod").Value
                If Not IsDBNull(.Rows(J).Cells("CV_Code").Value) Then Cust_ID.Text = Temp_DG.Rows(J).Cells("CV_Code").Value
                If Not IsDBNull(.Rows(J).Cells("Financial_Year").Value) Then FinancialYear_LB.Text = Temp_DG.Rows(J).Cells("Financial_Year").Value
                ' Only the first row is used, so duplicate keys in the main table are ignored
                ' after it.
                Exit For
            Next
        End With

        ' Customer details load only when the code is longer than three characters. The category
        ' defaults to "Main" when the first lookup returns a negative row number or a null
        ' Category, and that category then picks the row handed to FillData.
        If Len(Cust_ID.Text) > 3 Then
            Dim CustRowNUmber As Integer = GetCustRowNoOnly(Cust_ID.Text)
            Dim CustCategory As String = "Main"
            If CustRowNUmber >= 0 Then
                If Not IsDBNull(Cust_DataGridView.Rows(CustRowNUmber).Cells("Category").Value) Then
                    CustCategory = Cust_DataGridView.Rows(CustRowNUmber).Cells("Category").Value
                End If
            End If
            CustRowNUmber = GetCustRowNo(Cust_ID.Text, CustCategory)
            Call FillData(CustRowNUmber)
            CustListGroupBox2.Visible = False
        End If
        Exit Sub
    End Sub


    ''' <summary>
    ''' Get_Continue_No is asked with the control's name, and numbers from 1 to one below NewNoLB
    ''' are treated as existing slips. For example, with NewNoLB at 10 and SJ_No at 9, the number
    ''' becomes 10, which is not below 10, so a new slip is started.
    ''' </summary>
    Private Sub SJ_No_Next_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SJ_No_Next_Btn.Click
        NewNoLB.Text = Get_Continue_No("" & SJ_No.Name & "")
        SJ_No.Text = Val(SJ_No.Text) + 1
        If Val(SJ_No.Text) > 0 And Val(SJ_No.Text) < Val(NewNoLB.Text) Then
            Call SJ_No_Leave_Data()
        Else
            'New Product Order
            New_DC_Btn.PerformClick()
        End If

    End Sub
    ''' <summary>
    ''' Going back from slip 1 gives 0, which fails the greater-than-zero test and starts a new
    ''' slip. The grids are cleared here as well as in SJ_No_Leave_Data.
    ''' </summary>
    Private Sub SJ_No_Prevs_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SJ_No_Prevs_Btn.Click
        SJ_Minus_DG.Rows.Clear()
        SJ_Plus_DG.Rows.Clear()
        NewNoLB.Text = Get_Continue_No("" & SJ_No.Name & "")
        SJ_No.Text = Val(SJ_No.Text) - 1
        If Val(SJ_No.Text) > 0 And Val(SJ_No.Text) < Val(NewNoLB.Text) Then
            Call SJ_No_Leave_Data()
        Else
            'New Product Order
            New_DC_Btn.PerformClick()
        End If

    End Sub
    ''' <summary>
    ''' Clears both slip grids, then shows the process panel in front. The extra stock preparation
    ''' and process-name list run only when the panel caption is "Process Stock". The availability
    ''' check is called with way 1, so it does not change the panel's visibility.
    ''' </summary>
    Private Sub Process_DC_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Process_DC_btn.Click
        SJ_Minus_DG.Rows.Clear()
        SJ_Plus_DG.Rows.Clear()
        If StrComp("Process Stock", Process_GroupBox.Text) = 0 Then
            Call Process_Stock_Create(1)

            Call Fill_Process_Name_Listbox()
        Else

        End If
        Process_GroupBox.Visible = True
        Process_GroupBox.BringToFront()


        Call Process_Availability_Check(1)
    End Sub
    Private Sub Process_GroupBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Process_GroupBox.Enter
    End Sub
    ''' <summary>
    ''' The grab point is stored in the group box's own coordinates and used by MouseMove until
    ''' MouseUp clears allowCoolMove.
    ''' </summary>
    Private Sub Process_GroupBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Process_GroupBox.MouseDown
        allowCoolMove = True
        myCoolPoint = New Point(e.X, e.Y)
        Me.Cursor = Cursors.SizeAll
    End Sub
    Private Sub Process_GroupBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Process_GroupBox.MouseMove
        If allowCoolMove Then
            With Process_GroupBox
                ' The mouse position is relative to the box, so the offset from the grab point is
                ' how far the box must move. For example, grabbed at (10,5) with the mouse now at
                ' (14,8), the box moves by (4,3); after the move the pointer is again near (10,5)
                ' in box coordinates.
                .Location = New Point(.Location.X + e.X - myCoolPoint.X, .Location.Y + e.Y - myCoolPoint.Y)
            End With
        End If
    End Sub
    Private Sub Process_GroupBox_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Process_GroupBox.MouseUp
        allowCoolMove = False
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Uses only the first selected row of ALL_ProductDataGridView, and does nothing if no row is
    ''' selected. The HSN column is HSN2nd when CB_MultiHSN reads "2nd", otherwise TariffNo.
    ''' </summary>
    Private Sub Process_Availability_Check(ByVal way As Integer)
        For J = 0 To ALL_ProductDataGridView.Rows.Count - 1
            If ALL_ProductDataGridView.Rows(J).Selected = True Then
                Process_Itean_Code_LB.Text = ALL_ProductDataGridView.Rows(J).Cells("ItemCode").Value
                Process_Itean_Name_LB.Text = ALL_ProductDataGridView.Rows(J).Cells("ItemName").Value
                Process_Itean_Name2_LB.Text = ALL_ProductDataGridView.Rows(J).Cells("ItemNameLocalLanguage").Value
                Unit_LB.Text = ALL_ProductDataGridView.Rows(J).Cells("Field3").Value
                If StrComp(CB_MultiHSN.Text, "2nd") = 0 Then
                    HSN_LB.Text = ALL_ProductDataGridView.Rows(J).Cells("HSN2nd").Value
                Else
                    HSN_LB.Text = ALL_ProductDataGridView.Rows(J).Cells("TariffNo").Value
                End If
                ' The state flag is 1 only for "Inter State Code". Any other text, including
                ' "Intra State Code" or an empty box, leaves it at 0.
                Dim CheckIntraInterState As Integer = 0
                If StrComp(InterStateorLocal_TB.Text, "Intra State Code") = 0 Then
                ElseIf StrComp(InterStateorLocal_TB.Text, "Inter State Code") = 0 Then
                    CheckIntraInterState = 1
                End If
                Call Fill_HSN(CheckIntraInterState, HSN_LB.Text, 1)
                Call Check_process_avail(Process_Itean_Code_LB.Text, way)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Loads the item's process steps in ascending Process_No into Process_DG and
    ''' Process_No_ListBox. With way 2 it also shows the panel when at least one step exists and
    ''' hides it when none does.
    ''' </summary>
    Private Sub Check_process_avail(ByVal Itmcode As String, ByVal way As Integer)
        Dim TableName As String = " md_manufacturer_process "
        ' Backslashes are doubled and single quotes doubled for the MySQL literal. For example,
        ' O'B\1 becomes O''B\\1.
        Dim Conditions As String = " Where ItemCode='" & Replace(Replace(Itmcode, "\", "\\"), "'", "''") & "' and CompanyID='" & CompanyID_Module & "' and Clientid='" & ClientID_Module & "' "
        Dim OrderBY As String = " order by Process_No Asc "
        Dim Fields As String = " * "
        Dim myQuerry As String = "SELECT " & Fields & "    FROM " & TableName & Conditions & OrderBY
        Call Execute_Querry_With_Error(DataBaseName_Module, myQuerry, 1)

        Process_Main_DG.DataSource = ALLDG_01_table
        Process_DG.Rows.Clear()
        Dim Considered As Integer = 0
        Process_No_ListBox.Items.Clear()
        With Process_Main_DG
            Dim SI As Integer = 0
            ' After the loop, SI equals the number of data rows, so the Total row below lands
            ' directly after them. With no steps, the loop body never runs and SI stays 0.
            For SI = 0 To .Rows.Count - 2
                Process_DG.Rows.Add(1)
                Process_DG.Rows(SI).Cells(PRC_Process_No.Name).Value = Val(.Rows(SI).Cells("Process_No").Value)
                Process_DG.Rows(SI).Cells(PRC_Process_Name.Name).Value = Trim(.Rows(SI).Cells("Process_Name").Value)
                Process_DG.Rows(SI).Cells(PRC_Wgt.Name).Value = Val(.Rows(SI).Cells("Wgt").Value)
                Process_DG.Rows(SI).Cells(PRC_Elapse.Name).Value = Val(.Rows(SI).Cells("Elapse_Minutes").Value)
                Process_No_ListBox.Items.Add(Val(.Rows(SI).Cells("Process_No").Value))
                Considered = 1
            Next

            ' The orange Total row, with a blank process number and a matching "Total" list entry,
            ' is added only when the panel caption is "Process Stock".
            If StrComp(Process_GroupBox.Text, "Process Stock") = 0 Then
                Process_DG.Rows.Add(1)
                Process_DG.Rows(SI).Cells(PRC_Process_No.Name).Value = ""

                Process_No_ListBox.Items.Add("Total")

                Process_DG.Rows(SI).Cells(PRC_Process_Name.Name).Value = "Total"
                Process_DG.Rows(SI).DefaultCellStyle.BackColor = Color.Orange
            End If
        End With

        If way = 2 Then
            If Considered = 1 Then
                Call Fill_Process_Stock(Trim(Process_Itean_Code_LB.Text))
                Process_GroupBox.Visible = True
            Else
                Process_GroupBox.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Lists, for one item and one process number, each vendor code and name with the sum of its
    ''' stock over rows processed at "Vendor". The result is shown in the pending-material panel.
    ''' </summary>
    Private Sub GEt_VenderforDATA(ByVal way As Integer, Itmcode As String, ByVal ProcessNoM As Double)
        Dim TableName As String = " md_manufacturer_items "
        Dim Conditions As String = " Where Process_At='" & "Vendor" & "' and Process='" & ProcessNoM & "' and  ItemCode='" & Replace(Replace(Itmcode, "\", "\\"), "'", "''") & "' and CompanyID='" & CompanyID_Module & "' and Clientid='" & ClientID_Module & "' "
        Dim OrderBY As String = " Group by CV_Code, ItemCode,Process  order by Process Asc "
        Dim Fields As String = " CV_Code as VCode, CV_Name as Vendor_Name, sum(stock) as Stock, Process_At "
        Dim myQuerry As String = "SELECT " & Fields & "    FROM " & TableName & Conditions & OrderBY
        Call Execute_Querry_With_Error(DataBaseName_Module, myQuerry, 1)


        ' The column settings rely on the Vendor_Name and Stock aliases in the field list above,
        ' so renaming an alias there breaks these lines.
        Pending_Material_DG.DataSource = ALLDG_01_table
        Pending_Material_DG.Columns("Vendor_Name").Width = 250
        Pending_Material_DG.Columns("Stock").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Pending_Mat_GroupBox.BringToFront()
        Pending_Mat_GroupBox.Visible = True
    End Sub

End Class
