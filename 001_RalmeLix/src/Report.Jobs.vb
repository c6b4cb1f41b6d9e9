Imports System.Drawing.Printing

' The report jobs the buttons of Report call: the general sales / purchase view, the product
' details view, GSTR-1 / GSTR-2 sections, stock, the bill registers, the outstanding lists, the
' chart, printing and the report layout save. Invoices are read from einv_main / einv_items
' (emd_transaction_main_Module / emd_transaction_items_Module); a transaction counts as sales or
' purchase by the Document usage its dm_transaction_main row carries.
Partial Public Class Report
    Inherits System.Windows.Forms.Form

    Dim GST_Inv_Table As DataTable
    Dim GST_Item_Table As DataTable
    Dim WithEvents RP_PrintDocument As New PrintDocument
    Dim RP_PrintGrid As DataGridView

#Region "Data access"
    ''' <summary>"Sales Invoice" for the sales side of the open mode, "Purchase Invoice" for the purchase side.</summary>
    Private Function RP_DocumentUsage(Optional GstWay As Integer = 0) As String
        If GstWay = 2 Then Return "Purchase Invoice"
        If GstWay = 1 Then Return "Sales Invoice"
        If StrComp("Report | Purchase", Current_Master.Text) = 0 Or StrComp("Payment Reigster | Bill Payable", Current_Master.Text) = 0 Or StrComp(RP_Report_Select_ComboBox.Text, "Purchase Vs Payment") = 0 Then
            Return "Purchase Invoice"
        End If
        Return "Sales Invoice"
    End Function

    ''' <summary>The Transaction_1 values ("Transaction-" + title) of the transactions whose document usage is Usage.</summary>
    Private Function RP_TransactionNames(Usage As String) As List(Of String)
        Dim L As New List(Of String)
        Dim dt As DataTable = Param_Table("SELECT Title FROM dm_transaction_main WHERE ClientID=@p0 AND Document=@p1 ORDER BY IDNo", ClientID_Module, Usage)
        For Each R As DataRow In dt.Rows
            L.Add("Transaction-" & Trim(R("Title").ToString))
        Next
        Return L
    End Function

    ''' <summary>Adds "Col IN (@pN, ...)" for the names to the parameter list and returns the SQL text.</summary>
    Private Function RP_InList(Col As String, Names As List(Of String), Pars As List(Of Object)) As String
        If Names.Count = 0 Then Return " 1=0 "
        Dim S As New List(Of String)
        For Each N In Names
            S.Add("@p" & Pars.Count)
            Pars.Add(N)
        Next
        Return " " & Col & " IN (" & String.Join(",", S) & ") "
    End Function

    Private Function RP_DateField() As String
        If RP_DateSelection_ComboBox.Items.Contains(RP_DateSelection_ComboBox.Text) Then Return RP_DateSelection_ComboBox.Text
        Return "Dated"
    End Function
#End Region

#Region "Opening the form"
    Private Sub Report_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = Form1.Icon
        If IsDate(Start_Financial_Year_Module) Then RP_From_DateTimePicker.Value = CDate(Start_Financial_Year_Module)
        RP_To_DateTimePicker.Value = Today
        Dim Main_T As String = Trim(emd_transaction_main_Module)
        Dim Item_T As String = Trim(emd_transaction_items_Module)
        MDGV0001_DataGridView.DataSource = Param_Table("SHOW COLUMNS FROM " & Main_T)
        Itm_MDGV0001_DataGridView.DataSource = Param_Table("SHOW COLUMNS FROM " & Item_T)

        ' The report grids fill their page, so a report shows whole on the tab its job selects.
        For Each G As Control In {RP_ReportMain_Panel7, RP_ReportMainDataGridView, RP_2_ReportMainDataGridView, SP_RP_DataGridView, RptPmt_DG, PR_DG_View}
            G.Dock = DockStyle.Fill
        Next
        ' Mono draws no cell text in a grid whose RowsDefaultCellStyle (set by the designer) has no Font.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then RP_Mono_RowFont(Me)
        Dim Mode As String = Current_Master.Text
        If StrComp("Report | Products", Mode) = 0 Or StrComp("Report | Transaction", Mode) = 0 Or StrComp("Report | Stock", Mode) = 0 Then
            If TabControl1.TabPages.Contains(TabPage9) Then TabControl1.SelectedTab = TabPage9
        End If
        If StrComp("Report | Sales", Mode) = 0 Or StrComp("Report | Purchase", Mode) = 0 Or StrComp("Statutory Report", Mode) = 0 Then
            If StrComp("Statutory Report", Mode) = 0 Then RP_Combo_Items("General", "Product_Details", "GST Report") Else RP_Combo_Items("General", "Product_Details")
            ReportPrepareCall()
            With RP_Pre_DBNameDataGridView
                For l = 0 To .Rows.Count - 1
                    If StrComp("Yes", .Rows(l).Cells(RP_1_Total.Name).Value) = 0 Then .Rows(l).Cells(RP_1_Format.Name).Value = "IN_#,##0.00" : .Rows(l).Cells(RP_1_Align.Name).Value = "Far"
                    If StrComp("Dated", .Rows(l).Cells(RP_1_DBName.Name).Value) = 0 Then .Rows(l).Cells(RP_1_Format.Name).Value = "dd-MM-yyyy"
                    If StrComp("Net_Total", .Rows(l).Cells(RP_1_DBName.Name).Value) = 0 Then
                        .Rows(l).Cells(RP_1_Priority.Name).Value = 99 : .Rows(l).Cells(RP_1_ViewName.Name).Value = "Net Amount"
                        .Rows(l).Cells(RP_1_Total.Name).Value = "Yes" : .Rows(l).Cells(RP_1_Format.Name).Value = "IN_#,##0.00"
                        .Rows(l).Cells(RP_1_Width.Name).Value = 100 : .Rows(l).Cells(RP_1_Align.Name).Value = "Far"
                    End If
                Next
            End With
            Item_Setting_Defaults()
            RP_GraphButton.Enabled = True
        ElseIf StrComp("Report | Products", Mode) = 0 Or StrComp("Report | Transaction", Mode) = 0 Then
            Transaction_ReportPreparreforProduct()
            If StrComp("Report | Products", Mode) = 0 Then Product_ReportPrepare_Items()
            If RP_Report_Select_ComboBox.Items.Count = 1 Then RP_Combo_Items(RP_Report_Select_ComboBox.Text)
            For Each N In RP_Saved_Layouts()
                If Not RP_Report_Select_ComboBox.Items.Contains(N) Then RP_Report_Select_ComboBox.Items.Add(N)
                If Not PRSetting_Name_CB.Items.Contains(N) Then PRSetting_Name_CB.Items.Add(N)
            Next
            PRS_Layout_Defaults()
            Get_Product_View_Name_Details()
        ElseIf StrComp("Payment Reigster | Bill Payable", Mode) = 0 Then
            RP_Combo_Items("Bill Payable")
            RP_CVName_CheckBox.Text = "Vendor"
        ElseIf StrComp("Receipt Reigster | Bill Receivable", Mode) = 0 Then
            RP_Combo_Items("Bill Receivable")
            RP_CVName_CheckBox.Text = "Customer"
        ElseIf Mode.Contains("Purchase Vs Payment") Or Mode.Contains("Sales Vs Receipt") Then
            RP_Combo_Items(If(Mode.Contains("Purchase"), "Purchase Vs Payment", "Sales Vs Receipt"))
            RP_CVName_CheckBox.Text = If(Mode.Contains("Purchase"), "Vendor", "Customer")
        End If
    End Sub

    Private Sub RP_Mono_RowFont(Parent As Control)
        For Each C As Control In Parent.Controls
            Dim G As DataGridView = TryCast(C, DataGridView)
            If G IsNot Nothing AndAlso G.RowsDefaultCellStyle.Font Is Nothing Then G.RowsDefaultCellStyle.Font = G.Font
            RP_Mono_RowFont(C)
        Next
    End Sub

    ''' <summary>The report choices of the open mode, unless the opener already gave them (the
    ''' designer holds only "General").</summary>
    Private Sub RP_Combo_Items(ParamArray Names() As String)
        If Not (RP_Report_Select_ComboBox.Items.Count = 1 AndAlso RP_Report_Select_ComboBox.Items(0).ToString = "General") Then Exit Sub
        RP_Report_Select_ComboBox.Items.Clear()
        RP_Report_Select_ComboBox.Items.AddRange(Names)
        RP_Report_Select_ComboBox.Text = Names(0)
    End Sub

    ''' <summary>Names of the report layouts saved for this mode (Save_PRS_Setting's keys).</summary>
    Private Function RP_Saved_Layouts() As List(Of String)
        Dim L As New List(Of String)
        Dim Prefix As String = ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "Report_ProductSetting_RP|-|"
        For Each R As DataRow In Param_Table("SELECT DISTINCT UniqueKey FROM invdm_setting01 WHERE LEFT(UniqueKey, @p0)=@p1", Prefix.Length, Prefix).Rows
            L.Add(R("UniqueKey").ToString.Substring(Prefix.Length))
        Next
        Return L
    End Function

    ''' <summary>Adds the item table's fields to the layout grid for the product report, as
    ''' Transaction_ReportPreparreforProduct does for the main table.</summary>
    Private Sub Product_ReportPrepare_Items()
        Dim Item_T As String = Trim(emd_transaction_items_Module)
        With PRSetting_DG
            For X As Integer = 0 To Itm_MDGV0001_DataGridView.Rows.Count - 2
                Dim L As Integer = .Rows.Add(1)
                .Rows(L).Cells(RPS_TableName.Name).Value = Item_T
                .Rows(L).Cells(RPS_FieldName.Name).Value = Itm_MDGV0001_DataGridView.Rows(X).Cells("Field").Value
                .Rows(L).Cells(RPS_DisplayName.Name).Value = Itm_MDGV0001_DataGridView.Rows(X).Cells("Field").Value
                .Rows(L).Cells(RPS_Priority.Name).Value = 0
                .Rows(L).Cells(RPS_Type.Name).Value = Itm_MDGV0001_DataGridView.Rows(X).Cells("Type").Value
                .Rows(L).Cells(RPS_LBoxName.Name).Value = Item_T & "." & Itm_MDGV0001_DataGridView.Rows(X).Cells("Field").Value
                PRSetting_LBox.Items.Add(.Rows(L).Cells(RPS_LBoxName.Name).Value)
                Third_Option_Main_TB.Items.Add(.Rows(L).Cells(RPS_LBoxName.Name).Value)
                If StrComp(.Rows(L).Cells(RPS_Type.Name).Value, "date") = 0 Then PRSetting_Dated_CB.Items.Add(.Rows(L).Cells(RPS_LBoxName.Name).Value)
            Next
        End With
        PRSetting_Dated_CB.Text = Item_T & ".Dated"
    End Sub

    ''' <summary>A first layout for a user who saved none: date, number, party and amounts (with
    ''' the products for the product report), every listed transaction ticked.</summary>
    Private Sub PRS_Layout_Defaults()
        Dim T As String = Trim(emd_transaction_main_Module)
        Dim Fields() As String = {T & ".Dated", T & ".No_", T & ".CV_Name", T & ".Total_Amount", T & ".Total_Tax", T & ".Net_Total"}
        If StrComp("Report | Products", Current_Master.Text) = 0 Then
            T = Trim(emd_transaction_items_Module)
            Fields = {T & ".Dated", T & ".No_", T & ".CV_Name", T & ".ItemCode", T & ".ItemName", T & ".Quantity", T & ".Total_Amount", T & ".Total_Tax", T & ".Total_Item_Value"}
        Else
            PRSetting_Dated_CB.Text = T & ".Dated"
        End If
        For P = 0 To Fields.Length - 1
            Dim R As Integer = PRSetting_LBox.FindStringExact(Fields(P))
            If R = -1 Then Continue For
            With PRSetting_DG.Rows(R)
                .Cells(RPS_Priority.Name).Value = P + 1
                .Cells(RPS_Visible.Name).Value = 1
                .Cells(RPS_Width.Name).Value = If(P = 2 Or P = 4, 200, 90)
                If P >= 3 And Not Fields(P).EndsWith("Code") And Not Fields(P).EndsWith("Name") Then
                    .Cells(RPS_Total.Name).Value = "Yes" : .Cells(RPS_Format.Name).Value = "IN_#,##0.00" : .Cells(RPS_Align.Name).Value = "Far"
                End If
                If P = 0 Then .Cells(RPS_Format.Name).Value = "dd-MM-yyyy"
            End With
        Next
        Dim OnlyOne As String = RP_Report_Select_ComboBox.Text.Replace("General - ", "")
        For I = 0 To PRSetting_TranList_CB.Items.Count - 1
            PRSetting_TranList_CB.SetItemChecked(I, Not RP_Report_Select_ComboBox.Text.StartsWith("General - ") Or StrComp(PRSetting_TranList_CB.Items(I).ToString, OnlyOne) = 0)
        Next
    End Sub

    ''' <summary>Default product-details columns from the item table (NRPT_ItemSetting_Data_DG).</summary>
    Private Sub Item_Setting_Defaults()
        Dim Item_T As String = Trim(emd_transaction_items_Module)
        Dim Defaults() As String = {"Dated", "No_", "CV_Name", "ItemCode", "ItemName", "Hsn_Code", "Quantity", "Unit", "Price", "Total_Amount", "Gst_Rate", "Total_Tax", "Total_Item_Value"}
        NRPT_ItemSetting_Data_DG.Rows.Clear()
        For X As Integer = 0 To Itm_MDGV0001_DataGridView.Rows.Count - 2
            Dim F As String = Itm_MDGV0001_DataGridView.Rows(X).Cells("Field").Value.ToString
            Dim L As Integer = NRPT_ItemSetting_Data_DG.Rows.Add(1)
            NRPT_ItemSetting_Data_DG.Rows(L).Cells(NRD_Data.Name).Value = Item_T & "." & F
            NRPT_ItemSetting_Data_DG.Rows(L).Cells(NRD_VisibleName.Name).Value = F.Replace("_", " ").Trim
            NRPT_ItemSetting_Data_DG.Rows(L).Cells(NRD_Priority.Name).Value = Array.IndexOf(Defaults, F) + 1
            NRPT_ItemSetting_Data_DG.Rows(L).Cells(NRD_Width.Name).Value = 90
        Next
    End Sub
#End Region

#Region "General, product details and chart"
    ''' <summary>Builds the column plan of the general report: the database fields and formulas
    ''' with a priority, in priority order (RP_Pre_DBandFormulaDataGridView3), the field list to
    ''' select (RP_StarValue_TextBox) and the matching columns of RP_ReportMainDataGridView.</summary>
    Private Sub RP_PrepareForView()
        Dim Plan As New List(Of Object())
        With RP_Pre_DBNameDataGridView
            For l = 0 To .Rows.Count - 1
                If Val(.Rows(l).Cells(RP_1_Priority.Name).Value) > 0 And Len(Trim(.Rows(l).Cells(RP_1_DBName.Name).Value)) > 0 Then
                    Plan.Add({Trim(.Rows(l).Cells(RP_1_DBName.Name).Value), Val(.Rows(l).Cells(RP_1_Priority.Name).Value), .Rows(l).Cells(RP_1_Total.Name).Value, Val(.Rows(l).Cells(RP_1_Width.Name).Value), .Rows(l).Cells(RP_1_ViewName.Name).Value, False})
                End If
            Next
        End With
        With RP_PreFormula_DataGridView2
            For l = 0 To .Rows.Count - 1
                If Val(.Rows(l).Cells(RP_2_Priority.Name).Value) > 0 And Len(Trim(.Rows(l).Cells(RP_2_Formula.Name).Value)) > 0 Then
                    Plan.Add({Trim(.Rows(l).Cells(RP_2_Formula.Name).Value), Val(.Rows(l).Cells(RP_2_Priority.Name).Value), .Rows(l).Cells(RP_2_Total.Name).Value, Val(.Rows(l).Cells(RP_2_Width.Name).Value), .Rows(l).Cells(RP_2_VisibleName.Name).Value, True})
                End If
            Next
        End With
        Plan.Sort(Function(a, b) CDbl(a(1)).CompareTo(CDbl(b(1))))

        RP_Pre_DBandFormulaDataGridView3.Rows.Clear()
        RP_ReportMainDataGridView.Columns.Clear()
        Dim Fields As New List(Of String)
        For Each P In Plan
            Dim R As Integer = RP_Pre_DBandFormulaDataGridView3.Rows.Add(1)
            RP_Pre_DBandFormulaDataGridView3.Rows(R).Cells(RP_3_DBorFormula.Name).Value = P(0)
            RP_Pre_DBandFormulaDataGridView3.Rows(R).Cells(RP_3_Priority.Name).Value = P(1)
            RP_Pre_DBandFormulaDataGridView3.Rows(R).Cells(RP_3_Total.Name).Value = P(2)
            RP_Pre_DBandFormulaDataGridView3.Rows(R).Cells(RP_3_Width.Name).Value = P(3)
            RP_Pre_DBandFormulaDataGridView3.Rows(R).Cells(RP_3_VisibleName.Name).Value = P(4)
            Fields.Add(If(P(5), "(" & P(0) & ") AS `" & P(0).ToString.Replace("`", "") & "`", "`" & P(0) & "`"))
            Dim C As New DataGridViewTextBoxColumn
            C.Name = P(0)
            C.HeaderText = If(Len(Trim(P(4))) > 0, P(4), P(0))
            C.Width = If(P(3) < 10, 100, P(3))
            C.SortMode = DataGridViewColumnSortMode.NotSortable
            RP_ReportMainDataGridView.Columns.Add(C)
        Next
        RP_StarValue_TextBox.Text = String.Join(", ", Fields)
    End Sub

    ''' <summary>Builds the product-details column list (ItemViewExecute_DG, Querry_TextBox) from
    ''' the item settings; returns 1 when at least one column has a priority.</summary>
    Private Function FillforIteamExecution() As Integer
        Dim Plan As New List(Of Object())
        For l = 0 To NRPT_ItemSetting_Data_DG.Rows.Count - 1
            If Val(NRPT_ItemSetting_Data_DG.Rows(l).Cells(NRD_Priority.Name).Value) > 0 Then Plan.Add({Val(NRPT_ItemSetting_Data_DG.Rows(l).Cells(NRD_Priority.Name).Value), NRPT_ItemSetting_Data_DG.Rows(l).Cells(NRD_Data.Name).Value, NRPT_ItemSetting_Data_DG.Rows(l).Cells(NRD_VisibleName.Name).Value})
        Next
        For l = 0 To NRPT_ItemSetting_Formula_DG.Rows.Count - 1
            If Val(NRPT_ItemSetting_Formula_DG.Rows(l).Cells(NRF_Priority.Name).Value) > 0 Then Plan.Add({Val(NRPT_ItemSetting_Formula_DG.Rows(l).Cells(NRF_Priority.Name).Value), "(" & NRPT_ItemSetting_Formula_DG.Rows(l).Cells(NRF_Formula.Name).Value & ")", NRPT_ItemSetting_Formula_DG.Rows(l).Cells(NRF_VisibleName.Name).Value})
        Next
        Plan.Sort(Function(a, b) CDbl(a(0)).CompareTo(CDbl(b(0))))
        ItemViewExecute_DG.Rows.Clear()
        Dim Fields As New List(Of String)
        For Each P In Plan
            Dim R As Integer = ItemViewExecute_DG.Rows.Add(1)
            Dim ViewName As String = If(Len(Trim(P(2))) > 0, P(2).ToString.Replace("`", ""), P(1).ToString.Replace("`", ""))
            ItemViewExecute_DG.Rows(R).Cells(IV_Priority.Name).Value = P(0)
            ItemViewExecute_DG.Rows(R).Cells(IV_FieldName.Name).Value = P(1)
            ItemViewExecute_DG.Rows(R).Cells(IV_FieldandViewName.Name).Value = P(1) & " AS `" & ViewName & "`"
            Fields.Add(ItemViewExecute_DG.Rows(R).Cells(IV_FieldandViewName.Name).Value)
        Next
        Querry_TextBox.Text = String.Join(", ", Fields)
        Return If(Fields.Count > 0, 1, 0)
    End Function

    ''' <summary>Reads the invoices of the open report. Way 1: the main rows of the period into
    ''' RP_2_ReportMainDataGridView; way 2: the item rows (joined to their invoice) there; way
    ''' 111 / 222: the sales / purchase invoices and their items for GSTR-1 / GSTR-2.</summary>
    Private Sub RP_ViewReport_Transaction(Fields As String, Way As Integer)
        Dim Main_T As String = Trim(emd_transaction_main_Module)
        Dim Item_T As String = Trim(emd_transaction_items_Module)
        Dim Pars As New List(Of Object)
        Dim Usage As String = RP_DocumentUsage(If(Way = 111, 1, If(Way = 222, 2, 0)))
        Dim Where As String = " WHERE " & RP_InList(Main_T & ".Transaction_1", RP_TransactionNames(Usage), Pars)
        Where &= " AND " & Main_T & ".ClientID=@p" & Pars.Count : Pars.Add(ClientID_Module)
        Where &= " AND " & Main_T & ".CompanyID=@p" & Pars.Count : Pars.Add(CompanyID_Module)
        If Not WithoutControlofFY_CB.Checked Then Where &= " AND " & Main_T & ".Financial_Year=@p" & Pars.Count : Pars.Add(Financial_Year_Module)
        Dim DateField As String = Main_T & "." & If(Way = 1 Or Way = 2, RP_DateField(), "Dated")
        Where &= " AND " & DateField & ">=@p" & Pars.Count : Pars.Add(RP_From_DateTimePicker.Value.Date)
        Where &= " AND " & DateField & "<=@p" & Pars.Count : Pars.Add(RP_To_DateTimePicker.Value.Date)
        If RP_CVName_CheckBox.Checked And Len(Trim(RP_CVCode_TextBox.Text)) > 0 Then Where &= " AND " & Main_T & ".CV_Code=@p" & Pars.Count : Pars.Add(Trim(RP_CVCode_TextBox.Text))
        If Way = 2 And RP_ItemName_CheckBox.Checked And Len(Trim(RP_ItemCode_TextBox.Text)) > 0 Then Where &= " AND " & Item_T & ".ItemCode=@p" & Pars.Count : Pars.Add(Trim(RP_ItemCode_TextBox.Text))
        Dim Join As String = " FROM " & Item_T & " INNER JOIN " & Main_T & " ON " & Item_T & ".UniqueKey=" & Main_T & ".Uniquekey "
        Dim Order As String = " ORDER BY " & DateField & ", " & Main_T & ".No_"
        Try
            If Way = 1 Then
                RP_2_ReportMainDataGridView.DataSource = Param_Table("SELECT " & Fields & " FROM " & Main_T & Where & Order, Pars.ToArray)
            ElseIf Way = 2 Then
                RP_2_ReportMainDataGridView.DataSource = Param_Table("SELECT " & Fields & Join & Where & Order, Pars.ToArray)
            Else
                GST_Inv_Table = Param_Table("SELECT " & Main_T & ".* FROM " & Main_T & Where & Order, Pars.ToArray)
                GST_Item_Table = Param_Table("SELECT " & Item_T & ".*, " & Main_T & ".Place_Of_Supply_StateCode AS Inv_POS, " & Main_T & ".CV_state_code AS Inv_CVState, " & Main_T & ".Co_state_code AS Inv_CoState " & Join & Where & Order, Pars.ToArray)
                If Way = 111 Then Gst1_Main_DataGridView.DataSource = GST_Inv_Table : hsn_Main_DG.DataSource = GST_Item_Table
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>Draws the general report as a month (or day) column chart of the invoice value.</summary>
    Private Sub Prepare_Chart()
        Dim dt As DataTable = TryCast(RP_2_ReportMainDataGridView.DataSource, DataTable)
        MonthListBox.Items.Clear()
        MonthSalesValueListBox.Items.Clear()
        Chart1.Series(0).Points.Clear()
        If dt Is Nothing OrElse Not dt.Columns.Contains("Dated") Then Exit Sub
        Dim ValueCol As String = If(dt.Columns.Contains("Net_Total"), "Net_Total", If(dt.Columns.Contains("Total_Amount"), "Total_Amount", ""))
        If ValueCol = "" Then Exit Sub
        Dim Total As Double = 0
        For Each R As DataRow In dt.Rows
            If IsDBNull(R("Dated")) Then Continue For
            Dim Key As String = If(DayRadioButton2.Checked, CDate(R("Dated")).ToString("dd-MM-yy"), CDate(R("Dated")).ToString("MMM-yy"))
            Dim I As Integer = MonthListBox.FindStringExact(Key)
            If I = -1 Then I = MonthListBox.Items.Add(Key) : MonthSalesValueListBox.Items.Add(0)
            MonthSalesValueListBox.Items(I) = Val(MonthSalesValueListBox.Items(I)) + Val(R(ValueCol).ToString)
            Total += Val(R(ValueCol).ToString)
        Next
        For I = 0 To MonthListBox.Items.Count - 1
            Chart1.Series(0).Points.AddXY(MonthListBox.Items(I), Math.Round(Val(MonthSalesValueListBox.Items(I)), 2))
        Next
        ChartTotalLabel.Text = "Total : " & Total.ToString("#,##0.00")
        RP_GraphButton.Enabled = True
    End Sub
#End Region

#Region "GSTR-1 and GSTR-2"
    ''' <summary>True when an invoice is registered: a GSTIN of 15 characters (spaces ignored).</summary>
    Public Shared Function GST_Is_B2B(GSTIN As Object) As Boolean
        Return Len(Replace(If(IsDBNull(GSTIN) Or GSTIN Is Nothing, "", GSTIN.ToString), " ", "")) = 15
    End Function

    ''' <summary>Inter-state when the place-of-supply state differs from the supplier's state.</summary>
    Public Shared Function GST_Is_InterState(CompanyState As String, SupplyState As String) As Boolean
        If Len(Trim(CompanyState)) = 0 Or Len(Trim(SupplyState)) = 0 Then Return False
        Return Val(CompanyState) <> Val(SupplyState)
    End Function

    ''' <summary>b2cl: unregistered, inter-state, invoice value above the cut-off.</summary>
    Public Shared Function GST_Is_B2CL(GSTIN As Object, InterState As Boolean, InvoiceValue As Double, CutOff As Double) As Boolean
        Return Not GST_Is_B2B(GSTIN) And InterState And InvoiceValue > CutOff
    End Function

    Private Function GST_Place(R As DataRow, Optional Prefix As String = "") As String
        Dim P As String = If(R.Table.Columns.Contains(Prefix & "Place_Of_Supply_StateCode"), R(Prefix & "Place_Of_Supply_StateCode").ToString, R("Inv_POS").ToString)
        If Len(Trim(P)) = 0 Then P = If(R.Table.Columns.Contains("CV_state_code"), R("CV_state_code").ToString, R("Inv_CVState").ToString)
        If Len(Trim(P)) = 0 And GST_Is_B2B(R("CV_gstin")) Then P = R("CV_gstin").ToString.Trim.Substring(0, 2)
        Return Trim(P)
    End Function

    Private Function GST_CompanyState(R As DataRow) As String
        Dim S As String = If(R.Table.Columns.Contains("Co_state_code"), R("Co_state_code").ToString, R("Inv_CoState").ToString)
        If Len(Trim(S)) = 0 Then S = Val(FromStateComboBox1.Text).ToString
        Return Trim(S)
    End Function

    ' The invoice's tax of one kind: value_details_total_<kind>_value as the invoice form saves
    ' it, else the Tax1/Tax2/Tax3 column (CGST/SGST/IGST).
    Private Function GST_Value(R As DataRow, Kind As String, TaxCol As String) As Double
        Dim V As Double = RP_Num(R("value_details_total_" & Kind & "_value"))
        Return If(V <> 0, V, RP_Num(R(TaxCol)))
    End Function

    Private Function GST_CutOff() As Double
        If Val(B2cl_Cutoff_Amount_CB.Text) > 0 Then Return Val(B2cl_Cutoff_Amount_CB.Text)
        Return 100000
    End Function

    Private Function GST_NewTable(ParamArray Cols() As String) As DataTable
        Dim T As New DataTable
        For Each C In Cols
            T.Columns.Add(C)
        Next
        Return T
    End Function

    Private Function RP_Num(V As Object) As Double
        If V Is Nothing OrElse IsDBNull(V) Then Return 0
        Return Val(V.ToString)
    End Function

    ''' <summary>Lists the invoices of the return with their tax totals (1: GSTR-1 sales into
    ''' GSTR1_Main_DG, 2: GSTR-2 purchases into CUPR_DG_Main).</summary>
    Private Sub Show_GST_Main_View(Way As Integer)
        Dim T As DataTable = GST_NewTable("GSTIN", "Name", "Invoice No", "Invoice Date", "Invoice Value", "Taxable Value", "IGST", "CGST", "SGST", "Cess", "Place Of Supply")
        Dim Sum(5) As Double
        If GST_Inv_Table IsNot Nothing Then
            For Each R As DataRow In GST_Inv_Table.Rows
                Dim V() As Double = {RP_Num(R("Net_Total")), RP_Num(R("Total_Amount")), GST_Value(R, "igst", "Tax3"), GST_Value(R, "cgst", "Tax1"), GST_Value(R, "sgst", "Tax2"), RP_Num(R("Total_Tax_Cess"))}
                T.Rows.Add(R("CV_gstin"), R("CV_Name"), If(Way = 2 And Len(Trim(R("VInv_No").ToString)) > 0, R("VInv_No"), R("No_")), CDate(R("Dated")).ToString("dd-MMM-yyyy"), V(0), V(1), V(2), V(3), V(4), V(5), GST_Place(R))
                For k = 0 To 5 : Sum(k) += V(k) : Next
            Next
        End If
        T.Rows.Add("Total", "", T.Rows.Count, "", Sum(0), Sum(1), Sum(2), Sum(3), Sum(4), Sum(5), "")
        If Way = 1 Then
            GSTR1_Main_DG.DataSource = T
            MTax3.Text = Sum(2).ToString("0.00") : MTax1.Text = Sum(3).ToString("0.00") : MTax2.Text = Sum(4).ToString("0.00") : MCess.Text = Sum(5).ToString("0.00")
        Else
            CUPR_DG_Main.DataSource = T
        End If
    End Sub

    ''' <summary>GSTR-1 sections from the sales of the period: b2b (registered, by invoice and
    ''' rate), b2cl (unregistered inter-state above the cut-off), b2cs (the other unregistered,
    ''' by place of supply and rate), hsn (by HSN code) and the summary by recipient.</summary>
    Private Sub Prepare_forGSTR1_Report(Way As Integer)
        Dim B2B As DataTable = GST_NewTable("GSTIN/UIN of Recipient", "Receiver Name", "Invoice Number", "Invoice date", "Invoice Value", "Place Of Supply", "Reverse Charge", "Invoice Type", "E-Commerce GSTIN", "Rate", "Taxable Value", "Cess Amount")
        Dim B2CL As DataTable = GST_NewTable("Invoice Number", "Invoice date", "Invoice Value", "Place Of Supply", "Rate", "Taxable Value", "Cess Amount", "E-Commerce GSTIN")
        Dim B2CS As DataTable = GST_NewTable("Type", "Place Of Supply", "Rate", "Taxable Value", "Cess Amount", "E-Commerce GSTIN")
        Dim Summ As New Dictionary(Of String, Double())
        Dim SummName As New Dictionary(Of String, String)
        Dim Inv As New Dictionary(Of String, DataRow)
        If GST_Inv_Table Is Nothing Then Exit Sub
        For Each R As DataRow In GST_Inv_Table.Rows
            Inv(R("Uniquekey").ToString) = R
        Next
        For Each I As DataRow In GST_Item_Table.Rows
            If Not Inv.ContainsKey(I("UniqueKey").ToString) Then Continue For
            Dim R As DataRow = Inv(I("UniqueKey").ToString)
            Dim Pos As String = GST_Place(R)
            Dim Inter As Boolean = GST_Is_InterState(GST_CompanyState(R), Pos)
            Dim Rate As Double = If(RP_Num(I("Gst_Rate")) > 0, RP_Num(I("Gst_Rate")), RP_Num(I("Igst_Rate")) + RP_Num(I("Cgst_Rate")) + RP_Num(I("Sgst_Rate")))
            Dim Taxable As Double = If(RP_Num(I("Assessable_Value")) <> 0, RP_Num(I("Assessable_Value")), RP_Num(I("Total_Amount")))
            Dim Cess As Double = RP_Num(I("Cess_Amount")) + RP_Num(I("Cess_Nonadvol_Amount"))
            Dim InvNo As String = R("No_").ToString
            Dim InvDate As String = CDate(R("Dated")).ToString("dd-MMM-yyyy")
            If GST_Is_B2B(R("CV_gstin")) Then
                B2B_Add(B2B, {R("CV_gstin").ToString.Trim, R("CV_Name"), InvNo, InvDate, RP_Num(R("Net_Total")), Pos, If(R("transction_charge_type").ToString = "Y", "Y", "N"), "Regular", R("transction_ecommerce_gstin"), Rate}, Taxable, Cess, 10)
            ElseIf GST_Is_B2CL(R("CV_gstin"), Inter, RP_Num(R("Net_Total")), GST_CutOff()) Then
                B2B_Add(B2CL, {InvNo, InvDate, RP_Num(R("Net_Total")), Pos, Rate}, Taxable, Cess, 5)
            Else
                B2B_Add(B2CS, {"OE", Pos, Rate}, Taxable, Cess, 3)
            End If
            Dim Key As String = If(GST_Is_B2B(R("CV_gstin")), R("CV_gstin").ToString.Trim, "Unregistered")
            If Not Summ.ContainsKey(Key) Then Summ(Key) = New Double(5) {} : SummName(Key) = If(Key = "Unregistered", "B2C", R("CV_Name").ToString)
            Summ(Key)(1) += Taxable
            Summ(Key)(2) += RP_Num(I("Igst_Amount")) : Summ(Key)(3) += RP_Num(I("Cgst_Amount")) : Summ(Key)(4) += RP_Num(I("Sgst_Amount")) : Summ(Key)(5) += Cess
        Next
        b2b_DataGridView.DataSource = B2B
        b2cl_DataGridView.DataSource = B2CL
        b2cs_DataGridView.DataSource = B2CS
        hsn_DataGridView.DataSource = GST_HSN_Summary()
        GST_SummaryDGView.Rows.Clear()
        Dim Tot(5) As Double
        For Each K In Summ.Keys
            Dim Count As Integer = 0
            For Each R As DataRow In GST_Inv_Table.Rows
                If If(GST_Is_B2B(R("CV_gstin")), R("CV_gstin").ToString.Trim, "Unregistered") = K Then Count += 1
            Next
            GST_SummaryDGView.Rows.Add(K, SummName(K), Count, Summ(K)(1).ToString("0.00"), Summ(K)(2).ToString("0.00"), Summ(K)(3).ToString("0.00"), Summ(K)(4).ToString("0.00"), Summ(K)(5).ToString("0.00"))
            For k2 = 1 To 5 : Tot(k2) += Summ(K)(k2) : Next
        Next
        STax3.Text = Tot(2).ToString("0.00") : STax1.Text = Tot(3).ToString("0.00") : STax2.Text = Tot(4).ToString("0.00") : MSCess.Text = Tot(5).ToString("0.00")
    End Sub

    ''' <summary>Adds the taxable value and cess of one item line to the row whose first KeyCount
    ''' columns equal Keys (one row per invoice and rate, or per place and rate).</summary>
    Private Sub B2B_Add(T As DataTable, Keys() As Object, Taxable As Double, Cess As Double, KeyCount As Integer)
        For Each R As DataRow In T.Rows
            Dim Same As Boolean = True
            For k = 0 To KeyCount - 1
                If R(k).ToString <> If(IsDBNull(Keys(k)), "", Keys(k).ToString) Then Same = False : Exit For
            Next
            If Same Then
                R("Taxable Value") = (RP_Num(R("Taxable Value")) + Taxable).ToString("0.00")
                R("Cess Amount") = (RP_Num(R("Cess Amount")) + Cess).ToString("0.00")
                Exit Sub
            End If
        Next
        Dim NR As DataRow = T.NewRow
        For k = 0 To KeyCount - 1 : NR(k) = Keys(k) : Next
        NR("Taxable Value") = Taxable.ToString("0.00")
        NR("Cess Amount") = Cess.ToString("0.00")
        T.Rows.Add(NR)
    End Sub

    Private Function GST_HSN_Summary() As DataTable
        Dim T As DataTable = GST_NewTable("HSN", "Description", "UQC", "Total Quantity", "Total Value", "Taxable Value", "Integrated Tax Amount", "Central Tax Amount", "State/UT Tax Amount", "Cess Amount")
        For Each I As DataRow In GST_Item_Table.Rows
            Dim H As String = Trim(If(Len(Trim(I("Hsn_Code").ToString)) > 0, I("Hsn_Code").ToString, I("HSN").ToString))
            Dim Row As DataRow = Nothing
            For Each R As DataRow In T.Rows
                If R("HSN").ToString = H And R("UQC").ToString = I("Unit").ToString Then Row = R
            Next
            If Row Is Nothing Then
                Row = T.NewRow : Row("HSN") = H : Row("Description") = I("ItemName") : Row("UQC") = I("Unit")
                For k = 3 To 9 : Row(k) = 0 : Next
                T.Rows.Add(Row)
            End If
            Dim V() As Double = {RP_Num(I("Quantity")), RP_Num(I("Total_Item_Value")), If(RP_Num(I("Assessable_Value")) <> 0, RP_Num(I("Assessable_Value")), RP_Num(I("Total_Amount"))), RP_Num(I("Igst_Amount")), RP_Num(I("Cgst_Amount")), RP_Num(I("Sgst_Amount")), RP_Num(I("Cess_Amount"))}
            For k = 0 To 6 : Row(k + 3) = (RP_Num(Row(k + 3)) + V(k)).ToString("0.00") : Next
        Next
        Return T
    End Function

    ''' <summary>GSTR-2 from the purchases of the period: b2b by supplier invoice and rate
    ''' (G2_B2B_DG), the summary by supplier (G2_Summary_DG) and the HSN summary (G2_HSNSUM_DG).</summary>
    Private Sub Prepare_forGSTR2_Report(Way As Integer)
        Dim B2B As DataTable = GST_NewTable("GSTIN of Supplier", "Supplier Name", "Invoice Number", "Invoice date", "Invoice Value", "Place Of Supply", "Reverse Charge", "Invoice Type", "Rate", "Taxable Value", "Integrated Tax Paid", "Central Tax Paid", "State/UT Tax Paid", "Cess Amount")
        If GST_Inv_Table Is Nothing Then Exit Sub
        Dim Inv As New Dictionary(Of String, DataRow)
        For Each R As DataRow In GST_Inv_Table.Rows
            Inv(R("Uniquekey").ToString) = R
        Next
        G2_Summary_DG.Rows.Clear()
        Dim Summ As New Dictionary(Of String, Integer)
        For Each I As DataRow In GST_Item_Table.Rows
            If Not Inv.ContainsKey(I("UniqueKey").ToString) Then Continue For
            Dim R As DataRow = Inv(I("UniqueKey").ToString)
            If Not GST_Is_B2B(R("CV_gstin")) Then Continue For
            Dim Rate As Double = If(RP_Num(I("Gst_Rate")) > 0, RP_Num(I("Gst_Rate")), RP_Num(I("Igst_Rate")) + RP_Num(I("Cgst_Rate")) + RP_Num(I("Sgst_Rate")))
            Dim Taxable As Double = If(RP_Num(I("Assessable_Value")) <> 0, RP_Num(I("Assessable_Value")), RP_Num(I("Total_Amount")))
            Dim Cess As Double = RP_Num(I("Cess_Amount")) + RP_Num(I("Cess_Nonadvol_Amount"))
            Dim InvNo As String = If(Len(Trim(R("VInv_No").ToString)) > 0, R("VInv_No").ToString, R("No_").ToString)
            B2B_Add(B2B, {R("CV_gstin").ToString.Trim, R("CV_Name"), InvNo, CDate(If(IsDBNull(R("VInv_Date")), R("Dated"), R("VInv_Date"))).ToString("dd-MMM-yyyy"), RP_Num(R("Net_Total")), GST_Place(R), If(R("transction_charge_type").ToString = "Y", "Y", "N"), "Regular", Rate}, Taxable, Cess, 9)
            For Each B As DataRow In B2B.Rows
                If B(2).ToString = InvNo And B(0).ToString = R("CV_gstin").ToString.Trim And RP_Num(B(8)) = Rate Then
                    B(10) = (RP_Num(B(10)) + RP_Num(I("Igst_Amount"))).ToString("0.00") : B(11) = (RP_Num(B(11)) + RP_Num(I("Cgst_Amount"))).ToString("0.00") : B(12) = (RP_Num(B(12)) + RP_Num(I("Sgst_Amount"))).ToString("0.00")
                End If
            Next
            Dim K As String = R("CV_gstin").ToString.Trim
            If Not Summ.ContainsKey(K) Then Summ(K) = G2_Summary_DG.Rows.Add(K, R("CV_Name"), 0, 0, 0, 0, 0, 0)
            With G2_Summary_DG.Rows(Summ(K))
                .Cells(G2Summ_TotalTax.Name).Value = (RP_Num(.Cells(G2Summ_TotalTax.Name).Value) + Taxable).ToString("0.00")
                .Cells(G2Summ_IGST.Name).Value = (RP_Num(.Cells(G2Summ_IGST.Name).Value) + RP_Num(I("Igst_Amount"))).ToString("0.00")
                .Cells(G2Summ_CGST.Name).Value = (RP_Num(.Cells(G2Summ_CGST.Name).Value) + RP_Num(I("Cgst_Amount"))).ToString("0.00")
                .Cells(G2Summ_SGST.Name).Value = (RP_Num(.Cells(G2Summ_SGST.Name).Value) + RP_Num(I("Sgst_Amount"))).ToString("0.00")
                .Cells(G2Summ_CESS.Name).Value = (RP_Num(.Cells(G2Summ_CESS.Name).Value) + Cess).ToString("0.00")
            End With
        Next
        For Each K In Summ.Keys
            Dim Count As Integer = 0
            For Each R As DataRow In GST_Inv_Table.Rows
                If R("CV_gstin").ToString.Trim = K Then Count += 1
            Next
            G2_Summary_DG.Rows(Summ(K)).Cells(G2Summ_NoofInvoice.Name).Value = Count
        Next
        G2_B2B_DG.DataSource = B2B
        G2_HSNSUM_DG.DataSource = GST_HSN_Summary()
    End Sub
#End Region

#Region "Stock, registers and outstanding"
    ''' <summary>Stock of each product: opening before the From date, inward and outward in the
    ''' period (the signed Stock of the item lines) and the closing stock, with a totals row.</summary>
    Private Sub Stock_View()
        Dim Item_T As String = Trim(emd_transaction_items_Module)
        Dim SQL As String = "SELECT ItemCode, MAX(ItemName) AS ItemName, SUM(CASE WHEN Dated<@p0 THEN Stock ELSE 0 END) AS Opening, " &
            "SUM(CASE WHEN Dated>=@p0 AND Stock>0 THEN Stock ELSE 0 END) AS Inward, SUM(CASE WHEN Dated>=@p0 AND Stock<0 THEN -Stock ELSE 0 END) AS Outward, " &
            "SUM(Stock) AS Stock FROM " & Item_T & " WHERE ClientID=@p1 AND CompanyID=@p2 AND Dated<=@p3 "
        Dim Pars As New List(Of Object) From {RP_From_DateTimePicker.Value.Date, ClientID_Module, CompanyID_Module, RP_To_DateTimePicker.Value.Date}
        If RP_ItemName_CheckBox.Checked And Len(Trim(RP_ItemCode_TextBox.Text)) > 0 Then SQL &= " AND ItemCode=@p4 " : Pars.Add(Trim(RP_ItemCode_TextBox.Text))
        Dim dt As DataTable = Param_Table(SQL & " GROUP BY ItemCode ORDER BY ItemCode", Pars.ToArray)
        PR_DG_View.Columns.Clear()
        PR_DG_View.Rows.Clear()
        Dim Heads() As String = {"Item Code", "Item Name", "Opening", "Inward", "Outward", "Stock"}
        ' PR_DG_View_ColumnWidthChanged looks each column up in PRSet_Priority_LBName by index.
        PRSet_Priority_LBName.Items.Clear()
        PRSet_Priority_LBName.Items.AddRange(Heads)
        For C = 0 To Heads.Length - 1
            PR_DG_View.Columns.Add("b_" & C, Heads(C))
            PR_DG_View.Columns(C).SortMode = DataGridViewColumnSortMode.NotSortable
            If C >= 2 Then PR_DG_View.Columns(C).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        PR_DG_View.Columns(1).Width = 250
        Dim Tot(5) As Double
        For Each R As DataRow In dt.Rows
            If HideStockZero_CB.Checked And RP_Num(R("Stock")) = 0 Then Continue For
            PR_DG_View.Rows.Add(R("ItemCode"), R("ItemName"), RP_Num(R("Opening")).ToString("0.00"), RP_Num(R("Inward")).ToString("0.00"), RP_Num(R("Outward")).ToString("0.00"), RP_Num(R("Stock")).ToString("0.00"))
            For C = 2 To 5 : Tot(C) += RP_Num(R(C)) : Next
        Next
        Dim T As Integer = PR_DG_View.Rows.Add("", "Total", Tot(2).ToString("0.00"), Tot(3).ToString("0.00"), Tot(4).ToString("0.00"), Tot(5).ToString("0.00"))
        PR_DG_View.Rows(T).DefaultCellStyle.BackColor = Color.Orange
        PR_DG_View.BringToFront()
        PR_DG_View.Visible = True
        If TabControl1.TabPages.Contains(TabPage9) Then TabControl1.SelectedTab = TabPage9
    End Sub

    ''' <summary>Bill-wise payments (Bill Payable) or receipts (Bill Receivable) of the period,
    ''' one row per voucher and party, from the ledger's bill lines (DRCR 'BB').</summary>
    Private Sub Show_RPT_Pay_RegisterEntries()
        Dim Pars As New List(Of Object)
        Dim Usage As String = If(StrComp(RP_Report_Select_ComboBox.Text, "Bill Payable") = 0, "Purchase Invoice", "Sales Invoice")
        Dim SQL As String = "SELECT MIN(Dated) AS Dated, UniqueKey, NCode, MAX(Name) AS Name, SUM(ABS(Amount)) AS Amount FROM md_ledger WHERE DRCR='BB' AND " & RP_InList("Transaction_1", RP_TransactionNames(Usage), Pars)
        SQL &= " AND ClientID=@p" & Pars.Count : Pars.Add(ClientID_Module)
        SQL &= " AND CompanyID=@p" & Pars.Count : Pars.Add(CompanyID_Module)
        SQL &= " AND Dated>=@p" & Pars.Count : Pars.Add(RP_From_DateTimePicker.Value.Date)
        SQL &= " AND Dated<=@p" & Pars.Count : Pars.Add(RP_To_DateTimePicker.Value.Date)
        If RP_CVName_CheckBox.Checked And Len(Trim(RP_CVCode_TextBox.Text)) > 2 Then SQL &= " AND NCode=@p" & Pars.Count : Pars.Add(Trim(RP_CVCode_TextBox.Text))
        Dim dt As DataTable = Param_Table(SQL & " GROUP BY UniqueKey, NCode ORDER BY Dated", Pars.ToArray)
        RptPmt_DG.Rows.Clear()
        Dim Total As Double = 0
        For Each R As DataRow In dt.Rows
            Dim K() As String = R("UniqueKey").ToString.Split(New String() {"|-|"}, StringSplitOptions.None)
            RptPmt_DG.Rows.Add(CDate(R("Dated")).ToString("dd-MM-yyyy"), K(K.Length - 1), R("NCode"), R("Name"), RP_Num(R("Amount")).ToString("0.00"))
            Total += RP_Num(R("Amount"))
        Next
        Dim T As Integer = RptPmt_DG.Rows.Add("", "", "", "Total", Total.ToString("0.00"))
        RptPmt_DG.Rows(T).DefaultCellStyle.BackColor = Color.Orange
        RptPmt_DG.BringToFront()
        RptPmt_DG.Visible = True
        RP_ReportMain_Panel7.Visible = True
        If TabControl1.TabPages.Contains(TabPage1) Then TabControl1.SelectedTab = TabPage1
    End Sub

    ''' <summary>Way 111: the bills (sales or purchase, by the report chosen) of the period into
    ''' RP_2_ReportMainDataGridView for the outstanding list.</summary>
    Private Sub RP_Main_Simple_View(Fields As String, Way As Integer)
        RP_ViewReport_Transaction(Fields, 1)
    End Sub

    ''' <summary>Each bill of RP_2_ReportMainDataGridView against the payments / receipts set
    ''' off on it in the ledger (DRCR 'BB' lines with its transaction and number): amount, paid,
    ''' balance and days since the bill. Way 1 lists every bill, any other way only the bills
    ''' with a balance; SortWay 1 orders by party, any other by date.</summary>
    Private Sub FillALLOutstandingList(Kind As String, Way As Integer, SortWay As Integer)
        Dim Bills As DataTable = TryCast(RP_2_ReportMainDataGridView.DataSource, DataTable)
        SP_RP_DataGridView.Rows.Clear()
        If Bills Is Nothing Then Exit Sub
        Dim Paid As DataTable = Param_Table("SELECT Transaction_1, No_, SUM(ABS(Amount)) AS Paid, GROUP_CONCAT(Tran_Details SEPARATOR ', ') AS Details, MAX(UniqueKey) AS VKey FROM md_ledger WHERE DRCR='BB' AND ClientID=@p0 AND CompanyID=@p1 AND Financial_Year=@p2 GROUP BY Transaction_1, No_", ClientID_Module, CompanyID_Module, Financial_Year_Module)
        Dim View As DataView = Bills.DefaultView
        View.Sort = If(SortWay = 1, "CV_Name, Dated, No_", "Dated, No_")
        ProgressBar1.Visible = True
        ProgressBar1.Maximum = Math.Max(1, View.Count)
        Dim Tot(2) As Double
        For Each B As DataRowView In View
            Dim Amount As Double = RP_Num(B("Net_Total"))
            Dim Got As Double = 0, Details As String = "", VTran As String = "", VNo As String = ""
            For Each P As DataRow In Paid.Rows
                If P("Transaction_1").ToString = B("Transaction_1").ToString And RP_Num(P("No_")) = RP_Num(B("No_")) Then
                    Got = RP_Num(P("Paid")) : Details = P("Details").ToString
                    Dim K() As String = P("VKey").ToString.Split(New String() {"|-|"}, StringSplitOptions.None)
                    If K.Length >= 5 Then VTran = K(3) : VNo = K(4)
                End If
            Next
            If Way <> 1 And Math.Round(Amount - Got, 2) = 0 Then Continue For
            SP_RP_DataGridView.Rows.Add(B("CV_Code"), B("CV_Name"), CDate(B("Dated")).ToString("dd-MM-yyyy"), B("No_"), B("VInv_No"), If(IsDBNull(B("VInv_Date")), "", CDate(B("VInv_Date")).ToString("dd-MM-yyyy")),
                Amount.ToString("0.00"), (Amount - Got).ToString("0.00"), Got.ToString("0.00"), (Amount - Got).ToString("0.00"), Details, VTran, VNo, B("Uniquekey"), DateDiff(DateInterval.Day, CDate(B("Dated")), RP_To_DateTimePicker.Value.Date))
            Tot(0) += Amount : Tot(1) += Got : Tot(2) += Amount - Got
            ProgressBar1.Value = Math.Min(ProgressBar1.Maximum, SP_RP_DataGridView.Rows.Count)
        Next
        Dim T As Integer = SP_RP_DataGridView.Rows.Add("", Kind & " Total", "", "", "", "", Tot(0).ToString("0.00"), Tot(2).ToString("0.00"), Tot(1).ToString("0.00"), Tot(2).ToString("0.00"))
        SP_RP_DataGridView.Rows(T).DefaultCellStyle.BackColor = Color.Orange
        RP_ReportMain_Panel7.Visible = True
        If TabControl1.TabPages.Contains(TabPage1) Then TabControl1.SelectedTab = TabPage1
    End Sub
#End Region

#Region "Report layout save"
    ''' <summary>Stores the layout of PRSetting_Name_CB under the key Get_Product_View_Name_Details
    ''' reads (ClientID|-|CompanyID|-|master Report_ProductSetting_RP|-|name), one row per
    ''' setting group, the same columns that reader takes back.</summary>
    Private Sub Save_PRS_Setting()
        If Len(Trim(PRSetting_Name_CB.Text)) = 0 Then MsgBox("Report name needed") : Exit Sub
        Dim MasterNo As String = ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "Report_ProductSetting_RP|-|" & PRSetting_Name_CB.Text
        Dim Ins As String = "INSERT INTO invdm_setting01 (UniqueKey, ClientID, FStr02, FStr01, "
        Try
            If Param_Execute("DELETE FROM invdm_setting01 WHERE UniqueKey=@p0", MasterNo) < 0 Then Exit Sub
            For I = 0 To PRSetting_DG.Rows.Count - 1
                With PRSetting_DG.Rows(I)
                    If Len(Trim(.Cells(RPS_LBoxName.Name).Value)) = 0 Then Continue For
                    Param_Execute(Ins & "FStr04, FStr05, FStr07, FStr08, FStr09, FStr10, FStr11, Int01, Int02, Int03, Int04, FStrText) VALUES (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,@p15)",
                        MasterNo, ClientID_Module, PRSetting_Name_CB.Text, PRSetting_DG.Name & "|-|" & Current_Master.Text, If(.Cells(RPS_DisplayName.Name).Value, ""), If(.Cells(RPS_Total.Name).Value, ""), If(.Cells(RPS_Filter.Name).Value, ""), If(.Cells(RPS_LBoxName.Name).Value, ""),
                        If(.Cells(RPS_Format.Name).Value, ""), If(.Cells(RPS_Sumof.Name).Value, ""), If(.Cells(RPS_Align.Name).Value, ""), Val(.Cells(RPS_Width.Name).Value), Val(.Cells(RPS_Priority.Name).Value), Val(.Cells(RPS_PrnWidth.Name).Value), Val(.Cells(RPS_Visible.Name).Value), If(.Cells(RPS_LBoxNameOption.Name).Value, ""))
                End With
            Next
            For I = 0 To CustomSetting_DG.Rows.Count - 1
                With CustomSetting_DG.Rows(I)
                    If .IsNewRow Then Continue For
                    Param_Execute(Ins & "FStr03, FStr04, FStr05, FStr06, FStr07, FStr08, FStr09, FStr10, FStr11, FStr12, Int01, Int02) VALUES (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,@p15)",
                        MasterNo, ClientID_Module, PRSetting_Name_CB.Text, CustomSetting_DG.Name & "|-|" & Current_Master.Text, If(.Cells(CSD_Title.Name).Value, ""), If(.Cells(CSD_C01.Name).Value, ""), If(.Cells(CSD_Join_01.Name).Value, ""), If(.Cells(CSD_C02.Name).Value, ""), If(.Cells(CSD_Join_02.Name).Value, ""),
                        If(.Cells(CSD_C03.Name).Value, ""), If(.Cells(CSD_Visible.Name).Value, ""), If(.Cells(CSD_Format.Name).Value, ""), If(.Cells(CSD_Align.Name).Value, ""), If(.Cells(CSD_Total.Name).Value, ""), Val(.Cells(CSD_Width.Name).Value), Val(.Cells(CSD_PrtWidth.Name).Value))
                End With
            Next
            Dim TranText As String = ""
            For I = 0 To PRSetting_TranList_CB.Items.Count - 1
                TranText &= PRSetting_TranList_CB.Items(I).ToString & "|@|" & If(PRSetting_TranList_CB.GetItemChecked(I), 1, 0) & "|+|"
            Next
            Dim G As CheckedListBox = PRS_Group_CheckedListBox
            Param_Execute(Ins & "Int01, FStr04, FStrText, Int02, Int03, Int04, Int05, FStr20, Dec01, Dec02, Dec03, FStr05, FStr06, FStr07, FStr08, FStr09, FStr10, FStr11, FStr12, FStr13, FStr14, FStr15, FStr16, FStr17, FStr18, FStr19) VALUES (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,@p15,@p16,@p17,@p18,@p19,@p20,@p21,@p22,@p23,@p24,@p25,@p26,@p27,@p28,@p29)",
                MasterNo, ClientID_Module, PRSetting_Name_CB.Text, PRSetting_Dated_CB.Name & "|-|" & Current_Master.Text, If(PRSetting_Cust_RdBtn.Checked, 1, 0), PRSetting_Dated_CB.Text, TranText,
                If(G.GetItemChecked(0), 1, 0), If(G.GetItemChecked(1), 1, 0), If(G.GetItemChecked(2), 1, 0), If(G.GetItemChecked(3), 1, 0), If(G.GetItemChecked(4), "1", "0"),
                If(InFilter_1_CheckBox.Checked, 1, 0), If(InFilter_2_CheckBox.Checked, 1, 0), If(InFilter_3_CheckBox.Checked, 1, 0), InFilter_1_FieldName_LB.Text, InFilter_2_FieldName_LB.Text, InFilter_3_FieldName_LB.Text,
                InFilter_1_Cobox.Text, InFilter_2_Cobox.Text, InFilter_3_Cobox.Text, InFilter_1_DBName_LB.Text, InFilter_2_DBName_LB.Text, InFilter_3_DBName_LB.Text,
                FontSizeComboBox.Text, FontNameComboBox.Text, CSDG_Font_CoBox.Text, CSDG_FontName_CoBox.Text, SeperatePrintout_ChBox.Checked.ToString, OrderBy_TextBox.Text)
            Param_Execute(Ins & "Int01, Int02, FStr09, Int03, Int04, Dec02, Int05, Dec01, FStr04, FStr05) VALUES (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13)",
                MasterNo, ClientID_Module, PRSetting_Name_CB.Text, G.Name & "|-|" & Current_Master.Text, If(G.GetItemChecked(5), 1, 0), If(Custom_Conditon_CB.Checked, 1, 0), Custom_TextBox.Text, If(WithoutControlofFY_CB.Checked, 1, 0),
                If(G.GetItemChecked(6), 1, 0), If(G.GetItemChecked(7), 1, 0), If(DisableFromDateControl_CB.Checked, 1, 0), If(HideStockZero_CB.Checked, 1, 0), Third_Option_Main_TB.Text, Third_Option_Name_TB.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        If Not RP_Report_Select_ComboBox.Items.Contains(PRSetting_Name_CB.Text) Then RP_Report_Select_ComboBox.Items.Add(PRSetting_Name_CB.Text)
        If Not PRSetting_Name_CB.Items.Contains(PRSetting_Name_CB.Text) Then PRSetting_Name_CB.Items.Add(PRSetting_Name_CB.Text)
    End Sub
#End Region
End Class
