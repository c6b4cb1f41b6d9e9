Partial Public Class Manufacturer
    Inherits System.Windows.Forms.Form

#Region "Machines and employees"
    ''' <summary>Shows a master group box (machine or employee creation) over the form, large enough for its fields.</summary>
    Private Sub Show_Master_GroupBox(ByVal GB As GroupBox, ByVal W As Integer, ByVal H As Integer)
        ' The journal pages and lists the other modes use are not wanted here.
        For Each C As Control In Me.Controls
            C.Visible = False
        Next
        GB.Location = New Point(20, 20)
        GB.Size = New Size(W, H)
        GB.Visible = True
        GB.BringToFront()
    End Sub

    ''' <summary>Puts the machines that Fill_Machine_Name read (ALLView.Machine_DG) into this form's machine lists.</summary>
    Private Sub Show_Machine_Lists()
        Show_Lists(ALLView.Machine_DG, "Machine_id", "Machine_Description", {SJ_MachineNo_CoBx, NPM_TB_ID}, {SJ_MachineName_CoBx, NPM_CB_MachineName})
    End Sub

    ''' <summary>Puts the employees that Fill_Employee_Name read (ALLView.Employee_DG) into this form's employee lists.</summary>
    Private Sub Show_Employee_Lists()
        Show_Lists(ALLView.Employee_DG, "EmployeeCode", "EmployeeName", {SJ_EmpNo_CoBx, EMP_ID_Cbx}, {SJ_EmpName_CoBx, Emp_Name_Cbx})
    End Sub

    ''' <summary>Fills the code lists and the name lists from the rows of a module grid, in the same order.</summary>
    Private Sub Show_Lists(ByVal Grid As DataGridView, ByVal CodeCol As String, ByVal NameCol As String, ByVal CodeBoxes() As ComboBox, ByVal NameBoxes() As ComboBox)
        Dim T As DataTable = TryCast(Grid.DataSource, DataTable)
        For Each Cb As ComboBox In CodeBoxes.Concat(NameBoxes)
            Cb.Items.Clear()
        Next
        If T Is Nothing Then Exit Sub
        For Each R As DataRow In T.Rows
            For Each Cb As ComboBox In CodeBoxes
                Cb.Items.Add(R(CodeCol) & "")
            Next
            For Each Cb As ComboBox In NameBoxes
                Cb.Items.Add(R(NameCol) & "")
            Next
        Next
    End Sub

    ''' <summary>Selects the same position in the partner list, so a code shows its name and a name its code.</summary>
    Private Sub Pair_Select(ByVal Source As ComboBox, ByVal Partner As ComboBox)
        If Source.SelectedIndex >= 0 And Source.SelectedIndex < Partner.Items.Count And Partner.SelectedIndex <> Source.SelectedIndex Then Partner.SelectedIndex = Source.SelectedIndex
    End Sub

    Private Sub SJ_MachineNo_CoBx_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SJ_MachineNo_CoBx.SelectedIndexChanged
        Pair_Select(SJ_MachineNo_CoBx, SJ_MachineName_CoBx)
    End Sub
    Private Sub SJ_MachineName_CoBx_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SJ_MachineName_CoBx.SelectedIndexChanged
        Pair_Select(SJ_MachineName_CoBx, SJ_MachineNo_CoBx)
    End Sub
    Private Sub SJ_EmpNo_CoBx_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SJ_EmpNo_CoBx.SelectedIndexChanged
        Pair_Select(SJ_EmpNo_CoBx, SJ_EmpName_CoBx)
    End Sub
    Private Sub SJ_EmpName_CoBx_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SJ_EmpName_CoBx.SelectedIndexChanged
        Pair_Select(SJ_EmpName_CoBx, SJ_EmpNo_CoBx)
    End Sub

    Private Sub NPM_TB_ID_SelectedIndexChanged(sender As Object, e As EventArgs) Handles NPM_TB_ID.SelectedIndexChanged, NPM_CB_MachineName.SelectedIndexChanged
        Dim Source As ComboBox = CType(sender, ComboBox)
        Pair_Select(Source, If(Source Is NPM_TB_ID, NPM_CB_MachineName, NPM_TB_ID))
        Dim T As DataTable = TryCast(ALLView.Machine_DG.DataSource, DataTable)
        If T IsNot Nothing AndAlso Source.SelectedIndex >= 0 AndAlso Source.SelectedIndex < T.Rows.Count Then NPM_TB_RatePerHr.Text = Val(T.Rows(Source.SelectedIndex)("RatePerHr") & "")
    End Sub

    Private Sub EMP_ID_Cbx_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EMP_ID_Cbx.SelectedIndexChanged, Emp_Name_Cbx.SelectedIndexChanged
        Dim Source As ComboBox = CType(sender, ComboBox)
        Pair_Select(Source, If(Source Is EMP_ID_Cbx, Emp_Name_Cbx, EMP_ID_Cbx))
        Dim T As DataTable = TryCast(ALLView.Employee_DG.DataSource, DataTable)
        If T IsNot Nothing AndAlso Source.SelectedIndex >= 0 AndAlso Source.SelectedIndex < T.Rows.Count Then Emp_Mobile_No_TB.Text = T.Rows(Source.SelectedIndex)("ContactNo") & ""
    End Sub

    Private Function Machine_Key() As String
        Return ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Trim(NPM_TB_ID.Text)
    End Function

    ''' <summary>Saves (replaces) the machine with the ID and name given, then relists the machines.</summary>
    Private Sub NPM_Btn_Save_Click(sender As Object, e As EventArgs) Handles NPM_Btn_Save.Click
        If Len(Trim(NPM_TB_ID.Text)) = 0 Or Len(Trim(NPM_CB_MachineName.Text)) = 0 Then
            MsgBox("Machine ID and Machine Name are needed")
            Exit Sub
        End If
        Param_Execute("Delete from md_manufacturer_machine Where Uniquekey=@p0", Machine_Key())
        Param_Insert("md_manufacturer_machine", {"Dated", "Machine_id", "Machine_Description", "RatePerHr", "Companyid", "Uniquekey", "ClientID"}, {Now.Date, Trim(NPM_TB_ID.Text), Trim(NPM_CB_MachineName.Text), Val(NPM_TB_RatePerHr.Text), Val(CompanyID_Module), Machine_Key(), Val(ClientID_Module)})
        Fill_Machine_Name() : Show_Machine_Lists()
        MsgBox("Machine Saved - " & Trim(NPM_TB_ID.Text))
    End Sub

    Private Sub NPM_Btn_Remove_Click(sender As Object, e As EventArgs) Handles NPM_Btn_Remove.Click
        If Len(Trim(NPM_TB_ID.Text)) = 0 Then Exit Sub
        If MessageBox.Show("Remove Machine - " & NPM_TB_ID.Text, "Remove", MessageBoxButtons.YesNo) <> DialogResult.Yes Then Exit Sub
        Param_Execute("Delete from md_manufacturer_machine Where Uniquekey=@p0", Machine_Key())
        NPM_TB_ID.Text = "" : NPM_CB_MachineName.Text = "" : NPM_TB_RatePerHr.Text = ""
        Fill_Machine_Name() : Show_Machine_Lists()
    End Sub

    ''' <summary>Saves (replaces) the employee with the code, name and mobile number given, then relists the employees.</summary>
    Private Sub Emp_Save_Btn_Click(sender As Object, e As EventArgs) Handles Emp_Save_Btn.Click
        If Len(Trim(EMP_ID_Cbx.Text)) = 0 Or Len(Trim(Emp_Name_Cbx.Text)) = 0 Then
            MsgBox("Employee ID and Name are needed")
            Exit Sub
        End If
        Param_Execute("Delete from employees Where EmployeeCode=@p0 and ClientID=@p1", Trim(EMP_ID_Cbx.Text), Val(ClientID_Module))
        Param_Insert("employees", {"EmployeeCode", "EmployeeName", "ContactNo", "CompanyId", "ClientID"}, {Trim(EMP_ID_Cbx.Text), Trim(Emp_Name_Cbx.Text), Trim(Emp_Mobile_No_TB.Text), Val(CompanyID_Module), Val(ClientID_Module)})
        Fill_Employee_Name() : Show_Employee_Lists()
        MsgBox("Employee Saved - " & Trim(EMP_ID_Cbx.Text))
    End Sub

    Private Sub Emp_Remove_Btn_Click(sender As Object, e As EventArgs) Handles Emp_Remove_Btn.Click
        If Len(Trim(EMP_ID_Cbx.Text)) = 0 Then Exit Sub
        If MessageBox.Show("Remove Employee - " & EMP_ID_Cbx.Text, "Remove", MessageBoxButtons.YesNo) <> DialogResult.Yes Then Exit Sub
        Param_Execute("Delete from employees Where EmployeeCode=@p0 and ClientID=@p1", Trim(EMP_ID_Cbx.Text), Val(ClientID_Module))
        Emp_New_Btn.PerformClick()
        Fill_Employee_Name() : Show_Employee_Lists()
    End Sub
#End Region

#Region "Material norms"
    ''' <summary>
    ''' Loads the recipe saved for the item and the method now chosen. Choosing another method
    ''' (Changed) starts an empty list when that method has none.
    ''' </summary>
    Private Sub Show_Method_Recipe(ByVal Changed As Boolean)
        If Len(Trim(RM_CompStkCode_TB.Text)) <= 3 Then Exit Sub
        Dim Key As String = RM_CompStkCode_TB.Text & "|" & RM_Method_TB.Text & "|-|" & ClientID_Module
        If Param_Table("SELECT UniqueKey FROM md_Manufacturer_NormItem WHERE UniqueKey=@p0", Key).Rows.Count > 0 Then
            Show_RMFM_Code(Key)
        ElseIf Changed Then
            RM_RawMat_DG.Rows.Clear()
        End If
    End Sub
    ' Only a user's choice counts: Show_RMFM_Code also sets the method while it loads a recipe.
    Private Sub RM_Method_TB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RM_Method_TB.SelectedIndexChanged
        If RM_Method_TB.Focused Then Show_Method_Recipe(True)
    End Sub
    Private Sub RM_Method_TB_Leave(sender As Object, e As EventArgs) Handles RM_Method_TB.Leave
        ' Rows being entered are kept; an empty list gets the saved recipe.
        If RM_RawMat_DG.Rows.Count <= 1 Then Show_Method_Recipe(False)
    End Sub
    Private Sub RM_Method_TB_KeyDown(sender As Object, e As KeyEventArgs) Handles RM_Method_TB.KeyDown
        If e.KeyCode = Keys.Enter Then Show_Method_Recipe(False)
    End Sub

    ''' <summary>
    ''' Norms conversion: each finished item on the plus side, with its method (MTD), is expanded by
    ''' its recipe into raw materials on the minus side, in proportion to the quantity made.
    ''' </summary>
    Private Sub Norms_Expand_To_Minus()
        SJ_Minus_DG.Rows.Clear()
        For Each PR As DataGridViewRow In SJ_Plus_DG.Rows
            Dim Made As Double = Val(PR.Cells("Quantity").Value & "")
            If PR.IsNewRow OrElse Len(Trim(PR.Cells("ItemCode").Value & "")) = 0 OrElse Made <= 0 Then Continue For
            Dim Recipe As DataTable = Param_Table("SELECT FMorRM, ItemCode, ItemName, ItemNameLocalLanguage, Quantity, UOM FROM md_Manufacturer_NormItem WHERE UniqueKey=@p0", Trim(PR.Cells("ItemCode").Value & "") & "|" & PR.Cells("MTD").Value & "|-|" & ClientID_Module)
            Dim FMQty As Double = 1
            For Each R As DataRow In Recipe.Rows
                If StrComp(R("FMorRM") & "", "FM") = 0 And Val(R("Quantity") & "") > 0 Then FMQty = Val(R("Quantity") & "")
            Next
            For Each R As DataRow In Recipe.Rows
                If StrComp(R("FMorRM") & "", "RM") <> 0 Then Continue For
                Dim Need As Double = Math.Round(Made * Val(R("Quantity") & "") / FMQty, 3)
                Dim Found As Integer = -1
                For i = 0 To SJ_Minus_DG.Rows.Count - 1
                    If StrComp(SJ_Minus_DG.Rows(i).Cells("ItemCode").Value & "", R("ItemCode") & "") = 0 Then Found = i
                Next
                If Found = -1 Then
                    Found = SJ_Minus_DG.Rows.Add()
                    SJ_Minus_DG.Rows(Found).Cells("ItemCode").Value = R("ItemCode") & ""
                    SJ_Minus_DG.Rows(Found).Cells("ItemName").Value = R("ItemName") & ""
                    SJ_Minus_DG.Rows(Found).Cells("ItemNameLocalLanguage").Value = R("ItemNameLocalLanguage") & ""
                    SJ_Minus_DG.Rows(Found).Cells("Unit").Value = R("UOM") & ""
                    SJ_Minus_DG.Rows(Found).Cells("MTD").Value = PR.Cells("MTD").Value
                    ' HSN and rates as a picked product gets them (ALL_Product_Pick), from the product list.
                    For Each P As DataGridViewRow In NewDataGridView2.Rows
                        If StrComp(P.Cells("ItemCode").Value & "", R("ItemCode") & "") <> 0 Then Continue For
                        SJ_Minus_DG.Rows(Found).Cells("HSN").Value = P.Cells(If(StrComp(CB_MultiHSN.Text, "2nd") = 0, "HSN2nd", "TariffNo")).Value & ""
                        Fill_HSN(If(StrComp(InterStateorLocal_TB.Text, "Inter State Code") = 0, 1, 0), SJ_Minus_DG.Rows(Found).Cells("HSN").Value & "-" & P.Cells("HSN_Ref").Value, 1)
                        SJ_Minus_DG.Rows(Found).Cells("Cgst_Rate").Value = Val(Tax01Percent.Text)
                        SJ_Minus_DG.Rows(Found).Cells("Sgst_Rate").Value = Val(Tax02Percent.Text)
                        SJ_Minus_DG.Rows(Found).Cells("Igst_Rate").Value = Val(Tax03Percent.Text)
                    Next
                End If
                SJ_Minus_DG.Rows(Found).Cells("Quantity").Value = Val(SJ_Minus_DG.Rows(Found).Cells("Quantity").Value & "") + Need
            Next
        Next
    End Sub
#End Region

#Region "Product pick"
    ''' <summary>The stock a minus row may consume: process stock at the place and stage for a process side, else the item's stock.</summary>
    Private Sub Set_Control_Stock(ByVal Grid As DataGridView, ByVal R As Integer)
        Dim Code As String = Trim(Grid.Rows(R).Cells("ItemCode").Value & "")
        Dim Manip As String = Trim(Mat_Manipulate_CB.Text)
        If Grid Is SJ_Minus_DG AndAlso Is_Process_Mode() AndAlso Not (Manip.StartsWith("RM TO") Or Manip.StartsWith("FG TO")) Then
            Grid.Rows(R).Cells("Control_Stock").Value = Process_Stock_At(Code, Process_At_Cbx.Text, Val(Grid.Rows(R).Cells("Process_No").Value & ""))
        Else
            Grid.Rows(R).Cells("Control_Stock").Value = Val(Get_Total_Stock(Code))
        End If
    End Sub

    ''' <summary>Puts the product chosen in the list into the row the typing box covers (or the material status box).</summary>
    Private Sub ALL_Product_Pick()
        Dim PRow As DataGridViewRow = ALL_ProductDataGridView.CurrentRow
        If PRow Is Nothing OrElse PRow.IsNewRow Then Exit Sub
        Dim Code As String = PRow.Cells("ItemCode").Value & ""
        All_ProductGroupBox2.Visible = False
        ALL_Stk_Timer.Enabled = False
        If StrComp(SJ_DG_Selected_LB.Text, MLS_Item_Name_TB.Name) = 0 Then
            MLS_ItemCode_LB.Text = Code
            MLS_Item_Name2_TB.Text = PRow.Cells("ItemNameLocalLanguage").Value & ""
            Exit Sub
        End If
        Dim Grid As DataGridView = If(StrComp(SJ_DG_Selected_LB.Text, SJ_Plus_DG.Name) = 0, SJ_Plus_DG, SJ_Minus_DG)
        Dim R As Integer = dGRow
        If R < 0 Or R >= Grid.Rows.Count Then Exit Sub
        With Grid.Rows(R)
            .Cells("ItemCode").Value = Code
            .Cells("ItemName").Value = PRow.Cells("ItemName").Value & ""
            .Cells("ItemNameLocalLanguage").Value = PRow.Cells("ItemNameLocalLanguage").Value & ""
            .Cells("Unit").Value = PRow.Cells("Field3").Value & ""
            .Cells("Field2").Value = PRow.Cells("Field2").Value & ""
            .Cells("HSN").Value = PRow.Cells(If(StrComp(CB_MultiHSN.Text, "2nd") = 0, "HSN2nd", "TariffNo")).Value & ""
            Fill_HSN(If(StrComp(InterStateorLocal_TB.Text, "Inter State Code") = 0, 1, 0), .Cells("HSN").Value & "-" & PRow.Cells("HSN_Ref").Value, 1)
            .Cells("Cgst_Rate").Value = Val(Tax01Percent.Text)
            .Cells("Sgst_Rate").Value = Val(Tax02Percent.Text)
            .Cells("Igst_Rate").Value = Val(Tax03Percent.Text)
            If Is_Process_Mode() And Len(.Cells("Process_No").Value & "") = 0 Then
                Dim Stages As DataTable = Param_Table("SELECT Process_No, Process_Name FROM md_manufacturer_process WHERE ItemCode=@p0 AND ClientID=@p1 ORDER BY Process_No", Code, Val(ClientID_Module))
                If Stages.Rows.Count > 0 Then
                    .Cells("Process_No").Value = Val(Stages.Rows(0)("Process_No") & "")
                    .Cells("Process_Name").Value = Stages.Rows(0)("Process_Name") & ""
                End If
            End If
            If StrComp("Norms Conversion", Current_Master.Text) = 0 And Len(.Cells("MTD").Value & "") = 0 Then
                Dim Methods As DataTable = Param_Table("SELECT Method FROM md_Manufacturer_NormItem WHERE MasterItemCode=@p0 AND FMorRM='FM' AND ClientID=@p1 ORDER BY Method", Code, Val(ClientID_Module))
                .Cells("MTD").Value = If(Methods.Rows.Count > 0, Methods.Rows(0)("Method") & "", "M01")
            End If
        End With
        Set_Control_Stock(Grid, R)
        If Grid Is SJ_Plus_DG Then CellMa_Plus.Visible = False Else CellMa_Minus.Visible = False
        Grid.CurrentCell = Grid.Rows(R).Cells("Quantity")
        Grid.Focus()
    End Sub

    Private Sub ALL_ProductDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles ALL_ProductDataGridView.DoubleClick
        ALL_Product_Pick()
    End Sub

    Private Sub ALL_ProductDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles ALL_ProductDataGridView.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            ALL_Product_Pick()
        ElseIf e.KeyCode = Keys.Escape Then
            All_ProductGroupBox2.Visible = False
        End If
    End Sub

    ''' <summary>Entering or clicking a product row restarts the timer that refreshes that row's stock.</summary>
    Private Sub ALL_ProductDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles ALL_ProductDataGridView.CellEnter, ALL_ProductDataGridView.CellContentClick
        ALL_Stk_Timer.Enabled = False
        ALL_Stk_Timer.Enabled = True
    End Sub

    ''' <summary>Shows the stock booked so far (sum of the item lines) for the current product row.</summary>
    Private Sub ALL_Stk_Timer_Tick(sender As Object, e As EventArgs) Handles ALL_Stk_Timer.Tick
        Dim PRow As DataGridViewRow = ALL_ProductDataGridView.CurrentRow
        If PRow Is Nothing OrElse PRow.IsNewRow OrElse Not All_ProductGroupBox2.Visible Then
            ALL_Stk_Timer.Enabled = False
            Exit Sub
        End If
        PRow.Cells("Stock").Value = Get_Total_Stock(PRow.Cells("ItemCode").Value & "")
    End Sub

    Private Sub All_ProductGroupBox2_DoubleClick(sender As Object, e As EventArgs) Handles All_ProductGroupBox2.DoubleClick
        All_ProductGroupBox2.Visible = False
    End Sub

    Private Sub All_ProductGroupBox2_Enter(sender As Object, e As EventArgs) Handles All_ProductGroupBox2.Enter
        ALL_Stk_Timer.Enabled = True
    End Sub

    Private Sub SJ_Plus_DG_KeyDown(sender As Object, e As KeyEventArgs) Handles SJ_Plus_DG.KeyDown
        ' As the minus box's title says, F5 takes the focus to the minus side.
        If e.KeyCode = Keys.F5 And SJ_Minus_Panel.Enabled Then SJ_Minus_DG.Focus()
    End Sub
#End Region

#Region "Stock journal entry"
    Private Sub SelectMinusPlus_Cbx_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SelectMinusPlus_Cbx.SelectedIndexChanged
        SelectMinusPlusMa()
    End Sub

    Private Sub SJ_No_TextChanged(sender As Object, e As EventArgs) Handles SJ_No.TextChanged
        SJ_No_LB.Text = SJ_No.Text
    End Sub

    ''' <summary>A number typed in that is already saved is loaded; a new number stays a new entry.</summary>
    Private Sub SJ_No_Leave(sender As Object, e As EventArgs) Handles SJ_No.Leave
        NewNoLB.Text = Get_Continue_No(SJ_No.Name)
        If Val(SJ_No.Text) > 0 And Val(SJ_No.Text) < Val(NewNoLB.Text) Then SJ_No_Leave_Data()
    End Sub

    Private Sub Copy_SJ_Rows(ByVal FromGrid As DataGridView, ByVal ToGrid As DataGridView)
        ToGrid.Rows.Clear()
        For Each GR As DataGridViewRow In FromGrid.Rows
            If GR.IsNewRow OrElse Len(Trim(GR.Cells("ItemCode").Value & "")) = 0 Then Continue For
            Dim N As Integer = ToGrid.Rows.Add()
            For Each Col As DataGridViewColumn In FromGrid.Columns
                ToGrid.Rows(N).Cells(Col.Name).Value = GR.Cells(Col.Name).Value
            Next
            ' A copied minus row gets the stock it may consume and the check of a typed quantity.
            If ToGrid Is SJ_Minus_DG Then
                Set_Control_Stock(ToGrid, N)
                ToGrid.CurrentCell = ToGrid.Rows(N).Cells("Quantity")
                SJ_Minus_DG_CellEndEdit(ToGrid, New DataGridViewCellEventArgs(ToGrid.CurrentCell.ColumnIndex, N))
            End If
        Next
        PageSave = 1
    End Sub
    Private Sub CopyToPlus_Click(sender As Object, e As EventArgs) Handles CopyToPlus.Click
        Copy_SJ_Rows(SJ_Minus_DG, SJ_Plus_DG)
    End Sub
    Private Sub CopyToMinus_Click(sender As Object, e As EventArgs) Handles CopyToMinus.Click
        Copy_SJ_Rows(SJ_Plus_DG, SJ_Minus_DG)
    End Sub

    ''' <summary>Checks that every item leaves the minus side in the same quantity it reaches the plus side.</summary>
    Private Sub SJ_Check_Convert_Btn_Click(sender As Object, e As EventArgs) Handles SJ_Check_Convert_Btn.Click, SJ_Check_Convert_2_Btn.Click
        If check_Equal_Item_Qty(1) And ChkM_DG.Rows.Count > 1 Then MsgBox("Item Code and Quantity - Matched")
    End Sub

    Private Sub Setting_DC_Btn_Click(sender As Object, e As EventArgs) Handles Setting_DC_Btn.Click
        Setting_DC_GroupBox.Visible = Not Setting_DC_GroupBox.Visible
        Setting_DC_GroupBox.BringToFront()
    End Sub

    Private Sub Transfer_Btn_Click(sender As Object, e As EventArgs) Handles Transfer_Btn.Click
        Save_For_Transaction_print_Out()
    End Sub

    ''' <summary>Removes the saved entry now shown (header and all its lines), then starts a new one.</summary>
    Private Sub Cancel_DC_Btn_Click(sender As Object, e As EventArgs) Handles Cancel_DC_Btn.Click
        If MessageBox.Show("Cancel " & Current_Master.Text & " No - " & Val(SJ_No.Text), "Cancel", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> DialogResult.Yes Then Exit Sub
        For Each TableName As String In {" md_Manufacturer_Main ", emd_transaction_items_Module, " md_manufacturer_items "}
            DeleteRecord(TableName)
        Next
        New_DC_Btn.PerformClick()
        ' As the save: ALLView's worker recounts dm_itemtable.Stock from the entries left; started after
        ' the new entry's queries, which share Module1's connection and result table with the worker.
        If Not ALLView.PubBackgroundWorker1.IsBusy Then ALLView.PubBackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub VC_Mat_Manipulate_CB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles VC_Mat_Manipulate_CB.SelectedIndexChanged
        Mat_Manipulate_CB.Text = VC_Mat_Manipulate_CB.Text
    End Sub

    ''' <summary>The vendor panel shows the same places as the machine panel.</summary>
    Private Sub Process_At_Cbx_TextChanged(sender As Object, e As EventArgs) Handles Process_At_Cbx.TextChanged, Process_At_Cbx.SelectedIndexChanged
        Process_At_Ven_Cbx.Text = Process_At_Cbx.Text
    End Sub
    Private Sub Process_ToFrom_Cbx_TextChanged(sender As Object, e As EventArgs) Handles Process_ToFrom_Cbx.TextChanged, Process_ToFrom_Cbx.SelectedIndexChanged
        Process_ToFrom_Ven_Cbx.Text = Process_ToFrom_Cbx.Text
    End Sub
#End Region

#Region "Party pick"
    Private Sub De_Name_TB_TextChanged(sender As Object, e As EventArgs) Handles De_Name_TB.TextChanged
        If FillData_Running Or Len(Trim(De_Name_TB.Text)) = 0 Or Not De_Name_TB.Focused Then Exit Sub
        Dim Words As String = UCase(Trim(De_Name_TB.Text))
        Dim NameCol As String = If(Cust_DataGridView.Columns.Contains(VCName), VCName, "Vendor_Name")
        If Not Cust_DataGridView.Columns.Contains(NameCol) Then Exit Sub
        CustListGroupBox2.Visible = True
        CustListGroupBox2.BringToFront()
        If Search_CVNameAnyPart_CB.Checked Then
            Cust_DataGridView_Main.Rows.Clear()
            For Each CR As DataGridViewRow In Cust_DataGridView.Rows
                If CR.IsNewRow OrElse Not UCase(CR.Cells(NameCol).Value & "").Contains(Words) Then Continue For
                Dim N As Integer = Cust_DataGridView_Main.Rows.Add()
                For Each Col As DataGridViewColumn In Cust_DataGridView.Columns
                    Cust_DataGridView_Main.Rows(N).Cells(Col.Index).Value = CR.Cells(Col.Index).Value
                Next
            Next
            Cust_DataGridView_Main.BringToFront()
        Else
            Cust_DataGridView.BringToFront()
            For Each CR As DataGridViewRow In Cust_DataGridView.Rows
                If Not CR.IsNewRow AndAlso UCase(CR.Cells(NameCol).Value & "").StartsWith(Words) Then
                    Cust_DataGridView.CurrentCell = CR.Cells(NameCol)
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub Cust_ID_TextChanged(sender As Object, e As EventArgs) Handles Cust_ID.TextChanged
        If FillData_Running Or Not Cust_ID.Focused Then Exit Sub
        Dim R As Integer = GetCustRowNoOnly(Cust_ID.Text)
        If R >= 0 Then FillData(R)
    End Sub

    Private Sub Cust_DataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Cust_DataGridView.CellDoubleClick
        FillData(e.RowIndex)
    End Sub

    Private Sub Cust_DataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles Cust_DataGridView.KeyDown
        If e.KeyCode = Keys.Enter And Cust_DataGridView.CurrentCell IsNot Nothing Then
            e.Handled = True
            FillData(Cust_DataGridView.CurrentCell.RowIndex)
        ElseIf e.KeyCode = Keys.Escape Then
            CustListGroupBox2.Visible = False
        End If
    End Sub

    Private Sub Cust_DataGridView_Main_DoubleClick(sender As Object, e As EventArgs) Handles Cust_DataGridView_Main.DoubleClick
        If Cust_DataGridView_Main.CurrentRow Is Nothing Then Exit Sub
        Dim Cat As String = Cust_DataGridView_Main.CurrentRow.Cells("Category").Value & ""
        FillData(GetCustRowNo(Cust_DataGridView_Main.CurrentRow.Cells("ID").Value & "", If(Len(Cat) = 0, "Main", Cat)))
    End Sub

    ''' <summary>The list title shows the party under the cursor.</summary>
    Private Sub Cust_DataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles Cust_DataGridView.CellEnter, Cust_DataGridView.CellContentClick, Cust_DataGridView_Main.CellContentClick, HelpCVDataGridView.CellContentClick
        Dim G As DataGridView = CType(sender, DataGridView)
        If e.RowIndex < 0 Or Not G.Columns.Contains("ID") Then Exit Sub
        CustListGroupBox2.Text = "       >>>CV  List - " & G.Rows(e.RowIndex).Cells("ID").Value & " " & If(G.Columns.Contains(VCName), G.Rows(e.RowIndex).Cells(VCName).Value, "")
    End Sub

    ''' <summary>The two party grids lie one over the other, so their column widths are kept alike.</summary>
    Private Sub Cust_DataGridView_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs) Handles Cust_DataGridView.ColumnWidthChanged, Cust_DataGridView_Main.ColumnWidthChanged
        Dim Other As DataGridView = If(sender Is Cust_DataGridView, Cust_DataGridView_Main, Cust_DataGridView)
        If Other.Columns.Contains(e.Column.Name) AndAlso Other.Columns(e.Column.Name).Width <> e.Column.Width Then Other.Columns(e.Column.Name).Width = e.Column.Width
    End Sub

    Private Sub Cust_DataGridView_Enter(sender As Object, e As EventArgs) Handles Cust_DataGridView.Enter
        CustListGroupBox2.Visible = True
    End Sub

    Private Sub Cust_DataGridView_Leave(sender As Object, e As EventArgs) Handles Cust_DataGridView.Leave
        If Not (Cust_DataGridView_Main.Focused Or De_Name_TB.Focused) Then CustListGroupBox2.Visible = False
    End Sub

    Private Sub CustomerList_Close_Button_Click(sender As Object, e As EventArgs) Handles CustomerList_Close_Button.Click
        CustListGroupBox2.Visible = False
    End Sub

    ''' <summary>A party in the company's own state is intra-state, any other inter-state.</summary>
    Private Sub State_Code_TextChanged(sender As Object, e As EventArgs) Handles State_Code.TextChanged, State_Code.SelectedIndexChanged
        If Len(Trim(State_Code.Text)) = 0 Or Len(Trim(CompanyFromStateCode_Module)) = 0 Or Val(State_Code.Text) = Val(CompanyFromStateCode_Module) Then
            InterStateorLocal_TB.Text = "Intra State Code"
        Else
            InterStateorLocal_TB.Text = "Inter State Code"
        End If
    End Sub
#End Region

#Region "Process master, process stock and pending material"
    ''' <summary>Saves the stages listed in Process_DG as the process master of the item shown.</summary>
    Private Sub Save_Process_Create_Btn_Click(sender As Object, e As EventArgs) Handles Save_Process_Create_Btn.Click
        Dim Code As String = Trim(Process_Itean_Code_LB.Text)
        If Len(Code) = 0 Or StrComp(Process_GroupBox.Text, "Process Stock") = 0 Then Exit Sub
        Param_Execute("Delete from md_manufacturer_process Where ItemCode=@p0 and ClientID=@p1 and Companyid=@p2", Code, Val(ClientID_Module), Val(CompanyID_Module))
        Dim Stage As Integer = 0
        For Each PR As DataGridViewRow In Process_DG.Rows
            Dim StageName As String = Trim(PR.Cells(PRC_Process_Name.Name).Value & "")
            If PR.IsNewRow Or Len(StageName) = 0 Or StrComp(StageName, "Total") = 0 Then Continue For
            Stage = Stage + 1
            Dim StageNo As Double = If(Val(PR.Cells(PRC_Process_No.Name).Value & "") > 0, Val(PR.Cells(PRC_Process_No.Name).Value & ""), Stage)
            Param_Insert("md_manufacturer_process", {"Dated", "ItemCode", "Method", "Process", "Process_Name", "Process_No", "Elapse_Minutes", "Wgt", "Companyid", "ClientID"}, {Now.Date, Code, Process_Method.Text, StageName, StageName, StageNo, Val(PR.Cells(PRC_Elapse.Name).Value & ""), Val(PR.Cells(PRC_Wgt.Name).Value & ""), Val(CompanyID_Module), Val(ClientID_Module)})
        Next
        Check_process_avail(Code, 1)
        MsgBox("Process Saved - " & Code & " - " & Stage)
    End Sub

    Private Sub Delete_Process_Create_Btn_Click(sender As Object, e As EventArgs) Handles Delete_Process_Create_Btn.Click
        Dim Code As String = Trim(Process_Itean_Code_LB.Text)
        If Len(Code) = 0 Then Exit Sub
        If MessageBox.Show("Delete all process stages of " & Code, "Delete", MessageBoxButtons.YesNo) <> DialogResult.Yes Then Exit Sub
        Param_Execute("Delete from md_manufacturer_process Where ItemCode=@p0 and ClientID=@p1 and Companyid=@p2", Code, Val(ClientID_Module), Val(CompanyID_Module))
        Check_process_avail(Code, 1)
    End Sub

    ''' <summary>Shows, for the product selected in the list, the stock of each stage at the plant and at vendors.</summary>
    Private Sub Mat_Status_Btn_Click(sender As Object, e As EventArgs) Handles Mat_Status_Btn.Click
        Process_GroupBox.Text = "Process Stock"
        Process_Stock_Create(1)
        Fill_Process_Name_Listbox()
        Process_Availability_Check(2)
        Process_GroupBox.BringToFront()
    End Sub

    Private Sub Process_GroupBox_Close_Button_Click(sender As Object, e As EventArgs) Handles Process_GroupBox_Close_Button.Click
        Process_GroupBox.Visible = False
        Process_GroupBox.Text = "Process Name Creation"
    End Sub

    ''' <summary>Marks the stage clicked as the one material is received at.</summary>
    Private Sub Process_DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Process_DG.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        Recd_Process_No_LB.Text = Process_DG.Rows(e.RowIndex).Cells(PRC_Process_No.Name).Value & ""
        Recd_Process_LB.Text = Process_DG.Rows(e.RowIndex).Cells(PRC_Process_Name.Name).Value & ""
    End Sub

    ''' <summary>Lists the vendors holding the item at the stage double-clicked.</summary>
    Private Sub Process_DG_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Process_DG.CellDoubleClick
        If e.RowIndex < 0 OrElse Val(Process_DG.Rows(e.RowIndex).Cells(PRC_Process_No.Name).Value & "") <= 0 Then Exit Sub
        Process_DG_CellContentClick(sender, e)
        MLS_ItemCode_LB.Text = Process_Itean_Code_LB.Text
        GEt_VenderforDATA(1, Trim(Process_Itean_Code_LB.Text), Val(Recd_Process_No_LB.Text))
    End Sub

    ''' <summary>Enter takes the stage of the current row into the entry row being edited.</summary>
    Private Sub Process_DG_KeyDown(sender As Object, e As KeyEventArgs) Handles Process_DG.KeyDown
        If e.KeyCode <> Keys.Enter OrElse Process_DG.CurrentRow Is Nothing OrElse Val(Process_DG.CurrentRow.Cells(PRC_Process_No.Name).Value & "") <= 0 Then Exit Sub
        e.Handled = True
        Dim Grid As DataGridView = If(StrComp(SJ_DG_Selected_LB.Text, SJ_Plus_DG.Name) = 0, SJ_Plus_DG, SJ_Minus_DG)
        If Grid.CurrentCell Is Nothing Then Exit Sub
        Dim R As Integer = Grid.CurrentCell.RowIndex
        If StrComp(Grid.Rows(R).Cells("ItemCode").Value & "", Trim(Process_Itean_Code_LB.Text)) <> 0 Then Exit Sub
        Grid.Rows(R).Cells("Process_No").Value = Val(Process_DG.CurrentRow.Cells(PRC_Process_No.Name).Value & "")
        Grid.Rows(R).Cells("Process_Name").Value = Process_DG.CurrentRow.Cells(PRC_Process_Name.Name).Value & ""
        Set_Control_Stock(Grid, R)
    End Sub

    Private Sub Close_pendng_GB_Btn_Click(sender As Object, e As EventArgs) Handles Close_pendng_GB_Btn.Click
        Pending_Mat_GroupBox.Visible = False
    End Sub

    Private Sub Pending_Mat_GroupBox_Enter(sender As Object, e As EventArgs) Handles Pending_Mat_GroupBox.Enter
        Pending_Mat_GroupBox.BringToFront()
    End Sub
    Private Sub Pending_Mat_GroupBox_MouseDown(sender As Object, e As MouseEventArgs) Handles Pending_Mat_GroupBox.MouseDown
        allowCoolMove = True
        myCoolPoint = New Point(e.X, e.Y)
        Me.Cursor = Cursors.SizeAll
    End Sub
    Private Sub Pending_Mat_GroupBox_MouseMove(sender As Object, e As MouseEventArgs) Handles Pending_Mat_GroupBox.MouseMove
        If allowCoolMove Then Pending_Mat_GroupBox.Location = New Point(Pending_Mat_GroupBox.Location.X + e.X - myCoolPoint.X, Pending_Mat_GroupBox.Location.Y + e.Y - myCoolPoint.Y)
    End Sub
    Private Sub Pending_Mat_GroupBox_MouseUp(sender As Object, e As MouseEventArgs) Handles Pending_Mat_GroupBox.MouseUp
        allowCoolMove = False
        Me.Cursor = Cursors.Default
    End Sub
#End Region
End Class
