Imports System.Drawing.Printing

Partial Public Class Manufacturer
    Inherits System.Windows.Forms.Form

    ''' <summary>True for the three modes that book work-in-process stock in md_manufacturer_items.</summary>
    Private Function Is_Process_Mode() As Boolean
        Return StrComp("Process Machining", Current_Master.Text) = 0 Or StrComp("Process Vendor - Outward", Current_Master.Text) = 0 Or StrComp("Process Vendor - Inward", Current_Master.Text) = 0
    End Function

    ''' <summary>The entry key Save_md_transaction_Main writes: process modes leave out the year.</summary>
    Private Function SJ_UniqueKey() As String
        If Is_Process_Mode() Then
            Return ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(SJ_No.Text)
        End If
        Return FinancialYear_LB.Text & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(SJ_No.Text)
    End Function

    ''' <summary>Shows the minus side, the plus side or both, as SelectMinusPlus_Cbx says.</summary>
    Private Sub SelectMinusPlusMa()
        SJ_Minus_GroupBox.Visible = StrComp(SelectMinusPlus_Cbx.Text, "QUANTITY PLUS") <> 0
        SJ_Plus_GroupBox.Visible = StrComp(SelectMinusPlus_Cbx.Text, "QUANTITY MINUS") <> 0
    End Sub

    ''' <summary>Removes the item rows of the current entry from TableName before they are saved again.</summary>
    Private Sub DeleteRecord(ByVal TableName As String)
        Param_Execute("Delete from " & TableName & " Where Uniquekey=@p0", SJ_UniqueKey())
    End Sub

    ''' <summary>
    ''' Writes each row of Grid with an item code and a quantity above 0 into TableName. Side 1 marks
    ''' a consumed row and 2 a produced one (Var_Extra_1, read back by SJ_No_Leave_Data); Stock is
    ''' Sign times the quantity. Returns 1 when at least one row was written.
    ''' </summary>
    Private Function Save_SJ_Rows(ByVal TableName As String, ByVal Grid As DataGridView, ByVal Side As Integer, ByVal Sign As Integer, ByVal AtPlace As String, ByVal ToFrom As String) As Integer
        Dim Saved As Integer = 0
        Dim Names() As String = {"Dated", "Transaction_1", "Transaction_2", "No_", "ItemCode", "ItemName", "ItemNameLocalLanguage", "Quantity", "Unit", "Field3", "Field2", "Model", "Process_Stage", "Process", "Process_At", "Process_ToFrom", "CV_Code", "CV_Name", "HSN", "Cgst_Rate", "Sgst_Rate", "Igst_Rate", "Var_Extra_1", "Stock", "CompanyID", "Financial_Year", "Clientid", "UniqueKey"}
        For Each GR As DataGridViewRow In Grid.Rows
            If GR.IsNewRow Then Continue For
            Dim Code As String = Trim(GR.Cells("ItemCode").Value & "")
            Dim Qty As Double = Val(GR.Cells("Quantity").Value & "")
            If Len(Code) > 0 And Qty > 0 Then
                Dim Values() As Object = {SJ_DateTimePicker.Value.Date, Current_Master.Text, Mat_Manipulate_CB.Text, Val(SJ_No.Text), Code, GR.Cells("ItemName").Value & "", GR.Cells("ItemNameLocalLanguage").Value & "", Qty, GR.Cells("Unit").Value & "", GR.Cells("Unit").Value & "", GR.Cells("Field2").Value & "", GR.Cells("MTD").Value & "", GR.Cells("Process_Name").Value & "", Val(GR.Cells("Process_No").Value & ""), AtPlace, ToFrom, Cust_ID.Text, De_Name_TB.Text, GR.Cells("HSN").Value & "", Val(GR.Cells("Cgst_Rate").Value & ""), Val(GR.Cells("Sgst_Rate").Value & ""), Val(GR.Cells("Igst_Rate").Value & ""), CStr(Side), Sign * Qty, Val(CompanyID_Module), FinancialYear_LB.Text, Val(ClientID_Module), SJ_UniqueKey()}
                If Param_Insert(TableName, Names, Values) > 0 Then
                    Saved = 1
                    ' The item codes saved feed the stock recount that Save_DC_Btn starts.
                    For_Stock_Update_ItemCode_ListBox = For_Stock_Update_ItemCode_ListBox & Code & "|"
                End If
            End If
        Next
        Return Saved
    End Function

    ''' <summary>Stock journal lines (direct and norms conversion) go to the items table that holds stock.</summary>
    Private Function Save_md_transaction_items(ByVal Grid As DataGridView, ByVal Side As Integer, ByVal Sign As Integer) As Integer
        Return Save_SJ_Rows(emd_transaction_items_Module, Grid, Side, Sign, "", "")
    End Function

    ''' <summary>
    ''' Process stock lines go to md_manufacturer_items at AtPlace. The side that Mat_Manipulate_CB
    ''' names as raw material or finished goods ("RM TO ...", "... TO FG") is not process stock and is
    ''' booked by Save_md_transaction_rmfg_items instead.
    ''' </summary>
    Private Function Save_md_transaction_process_items(ByVal Grid As DataGridView, ByVal Side As Integer, ByVal Sign As Integer, ByVal AtPlace As String, ByVal ToFrom As String) As Integer
        Dim Manip As String = Trim(Mat_Manipulate_CB.Text)
        If Side = 1 And (Manip.StartsWith("RM TO") Or Manip.StartsWith("FG TO")) Then Return 0
        If Side = 2 And (Manip.EndsWith("TO RM") Or Manip.EndsWith("TO FG")) Then Return 0
        Return Save_SJ_Rows(" md_manufacturer_items ", Grid, Side, Sign, AtPlace, ToFrom)
    End Function

    ''' <summary>Books the raw-material or finished-goods side of a process entry into the stock items table.</summary>
    Private Sub Save_md_transaction_rmfg_items(ByVal Grid As DataGridView, ByVal Side As Integer, ByVal Sign As Integer)
        Save_SJ_Rows(emd_transaction_items_Module, Grid, Side, Sign, Process_At_Cbx.Text, Process_ToFrom_Cbx.Text)
    End Sub

    ''' <summary>Row of Cust_DataGridView whose ID is CodeMa, or -1.</summary>
    Private Function GetCustRowNoOnly(ByVal CodeMa As String) As Integer
        For i = 0 To Cust_DataGridView.Rows.Count - 1
            If StrComp(Trim(Cust_DataGridView.Rows(i).Cells("ID").Value & ""), Trim(CodeMa)) = 0 Then Return i
        Next
        Return -1
    End Function

    ''' <summary>Row whose ID and Category (a null Category counts as "Main") both match; else the ID match alone.</summary>
    Private Function GetCustRowNo(ByVal CodeMa As String, ByVal CategoryMa As String) As Integer
        For i = 0 To Cust_DataGridView.Rows.Count - 1
            Dim Cat As String = Cust_DataGridView.Rows(i).Cells("Category").Value & ""
            If Len(Cat) = 0 Then Cat = "Main"
            If StrComp(Trim(Cust_DataGridView.Rows(i).Cells("ID").Value & ""), Trim(CodeMa)) = 0 And StrComp(Cat, CategoryMa) = 0 Then Return i
        Next
        Return GetCustRowNoOnly(CodeMa)
    End Function

    Dim FillData_Running As Boolean = False
    ''' <summary>Copies the party in row RowNo of Cust_DataGridView into the party boxes.</summary>
    Private Sub FillData(ByVal RowNo As Integer)
        If RowNo < 0 Or RowNo >= Cust_DataGridView.Rows.Count Then Exit Sub
        FillData_Running = True
        With Cust_DataGridView.Rows(RowNo)
            Dim NameCol As String = If(Cust_DataGridView.Columns.Contains(VCName), VCName, If(Cust_DataGridView.Columns.Contains("Vendor_Name"), "Vendor_Name", "Customer_Name"))
            Cust_ID.Text = .Cells("ID").Value & ""
            De_Name_TB.Text = .Cells(NameCol).Value & ""
            J_Address.Text = .Cells("Address").Value & ""
            CityTB.Text = .Cells("City").Value & ""
            StateTB.Text = .Cells("State").Value & ""
            State_Code.Text = .Cells("State_Code").Value & ""
            ZipTB.Text = .Cells("Zip_Code").Value & ""
            CountryTB.Text = .Cells("Country").Value & ""
            J_GSTNo.Text = .Cells("Tax_No2").Value & ""
            J_MobileNo.Text = .Cells("Mobile_No").Value & ""
            J_Mail_ID.Text = .Cells("eMail_ID").Value & ""
        End With
        FillData_Running = False
        CustListGroupBox2.Visible = False
    End Sub

    ''' <summary>
    ''' Sets the tax labels from the HSN table: intra-state (0) gives the central and state rates,
    ''' inter-state (1) the integrated rate. An unknown code or an I0 of -1 leaves all at zero.
    ''' </summary>
    Private Sub Fill_HSN(ByVal IGST_SALE As Integer, ByVal HSNMA As String, ByVal I0 As Integer)
        Tax01Percent.Text = 0
        Tax02Percent.Text = 0
        Tax03Percent.Text = 0
        Dim hsnindex As Integer = ALLView.HSN_ListBox.FindStringExact(HSNMA & "")
        ' HSN_ListBox holds "code-ref": a bare code or an unknown reference takes the first entry of that code.
        If hsnindex = -1 And Len(Trim(HSNMA & "")) > 0 Then hsnindex = ALLView.HSN_ListBox.FindString(Split(Trim(HSNMA), "-")(0) & "-")
        If hsnindex <> -1 And I0 <> -1 Then
            If IGST_SALE = 0 Then
                Tax01Percent.Text = Val(ALLView.HSNDataGridView.Rows(hsnindex).Cells("D_" + ALLView.HSN_Tax1.Name).Value & "")
                Tax02Percent.Text = Val(ALLView.HSNDataGridView.Rows(hsnindex).Cells("D_" + ALLView.HSN_Tax2.Name).Value & "")
            ElseIf IGST_SALE = 1 Then
                Tax03Percent.Text = Val(ALLView.HSNDataGridView.Rows(hsnindex).Cells("D_" + ALLView.HSN_Tax3.Name).Value & "")
            End If
        End If
    End Sub

    ''' <summary>Lists the products whose name (any part, or the start of name or code) fits SearchText.</summary>
    Private Sub LoadItemName_to_ALL(ByVal SearchText As String)
        Dim Words As String = UCase(Trim(SearchText))
        ALL_ProductDataGridView.Rows.Clear()
        For Each PRow As DataGridViewRow In NewDataGridView2.Rows
            If PRow.IsNewRow Then Continue For
            Dim Names As String = UCase(PRow.Cells("ItemName").Value & "") & " " & UCase(PRow.Cells("ItemNameLocalLanguage").Value & "")
            Dim Found As Boolean = Names.StartsWith(Words) Or UCase(PRow.Cells("ItemCode").Value & "").StartsWith(Words)
            If SearchProductNameAnyPart_CB.Checked Then Found = Names.Contains(Words)
            If Found Then
                Dim NewRowNo As Integer = ALL_ProductDataGridView.Rows.Add()
                For Each Col As DataGridViewColumn In ALL_ProductDataGridView.Columns
                    If NewDataGridView2.Columns.Contains(Col.Name) Then ALL_ProductDataGridView.Rows(NewRowNo).Cells(Col.Name).Value = PRow.Cells(Col.Name).Value
                Next
            End If
        Next
        All_ProductGroupBox2.Visible = True
        All_ProductGroupBox2.BringToFront()
        ' The timer refreshes the stock shown for the current row.
        ALL_Stk_Timer.Enabled = True
    End Sub

    ''' <summary>Work-in-process stock of an item at a place and stage; at a vendor, of the chosen vendor only.</summary>
    Private Function Process_Stock_At(ByVal ItemCodeMa As String, ByVal AtPlace As String, ByVal ProcessNoM As Double) As Double
        Dim Sql As String = "SELECT SUM(Stock) FROM md_manufacturer_items WHERE ItemCode=@p0 AND Process_At=@p1 AND Process=@p2 AND ClientID=@p3 AND CompanyID=@p4"
        If StrComp(AtPlace, "Vendor") = 0 And Len(Trim(Cust_ID.Text)) > 0 Then Sql = Sql & " AND CV_Code=@p5"
        Dim T As DataTable = Param_Table(Sql, ItemCodeMa, AtPlace, ProcessNoM, Val(ClientID_Module), Val(CompanyID_Module), Trim(Cust_ID.Text))
        If T.Rows.Count = 0 Then Return 0
        Return Val(T.Rows(0)(0) & "")
    End Function

    ''' <summary>Sums process stock by item, stage and place into Fill_Process_Stock_DG (way 1: every item).</summary>
    Private Sub Process_Stock_Create(ByVal way As Integer)
        Dim Sql As String = "SELECT ItemCode, Process, Process_At, SUM(Stock) as Stock FROM md_manufacturer_items WHERE ClientID=@p0 AND CompanyID=@p1"
        If way <> 1 Then Sql = Sql & " AND ItemCode=@p2"
        Fill_Process_Stock_DG.DataSource = Param_Table(Sql & " GROUP BY ItemCode, Process, Process_At", Val(ClientID_Module), Val(CompanyID_Module), Trim(Process_Itean_Code_LB.Text))
    End Sub

    ''' <summary>Lists the stage names already used in the process master, to pick for Process_DG.</summary>
    Private Sub Fill_Process_Name_Listbox()
        Process_Name_Listbox.Items.Clear()
        For Each R As DataRow In Param_Table("SELECT DISTINCT Process_Name FROM md_manufacturer_process WHERE ClientID=@p0 ORDER BY Process_Name", Val(ClientID_Module)).Rows
            Process_Name_Listbox.Items.Add(R("Process_Name") & "")
        Next
    End Sub

    ''' <summary>Puts the plant, vendor and total stock of each stage of ItemCodeMa into Process_DG, with the Total row last.</summary>
    Private Sub Fill_Process_Stock(ByVal ItemCodeMa As String)
        Dim Plant, Vendor, SumPlant, SumVendor As Double
        For Each PR As DataGridViewRow In Process_DG.Rows
            If PR.IsNewRow Then Continue For
            If StrComp(PR.Cells(PRC_Process_Name.Name).Value & "", "Total") = 0 Then
                Plant = SumPlant : Vendor = SumVendor
            Else
                Plant = 0 : Vendor = 0
                For Each SR As DataGridViewRow In Fill_Process_Stock_DG.Rows
                    If SR.IsNewRow Then Continue For
                    If StrComp(SR.Cells("ItemCode").Value & "", ItemCodeMa) = 0 And Val(SR.Cells("Process").Value & "") = Val(PR.Cells(PRC_Process_No.Name).Value & "") Then
                        If StrComp(SR.Cells("Process_At").Value & "", "Vendor") = 0 Then Vendor = Vendor + Val(SR.Cells("Stock").Value & "") Else Plant = Plant + Val(SR.Cells("Stock").Value & "")
                    End If
                Next
                SumPlant = SumPlant + Plant : SumVendor = SumVendor + Vendor
            End If
            PR.Cells(PRC_Process_Qty.Name).Value = Plant
            PR.Cells(PRC_VCProcess_Qty.Name).Value = Vendor
            PR.Cells(PRC_TotalProcess_Qty.Name).Value = Plant + Vendor
        Next
    End Sub

    ''' <summary>Prints the outward delivery challan of the current entry (vendor, items sent, stage, quantity); with no printer installed it goes to ReportHtml.html on the print-out page.</summary>
    Private Sub Save_For_Transaction_print_Out()
        Dim Lines As New List(Of String)
        Lines.Add(Form1.CompanyName_LB.Text)
        Lines.Add("DELIVERY CHALLAN - " & Current_Master.Text & "    No: " & Val(SJ_No.Text) & "    Date: " & SJ_DateTimePicker.Value.ToString("dd-MM-yyyy"))
        Lines.Add("To: " & Cust_ID.Text & "  " & De_Name_TB.Text & "  " & J_Address.Text & "  " & CityTB.Text & "  GSTIN: " & J_GSTNo.Text)
        Lines.Add("")
        Lines.Add("Item Code | Item Name | Process | Quantity | Unit")
        For Each GR As DataGridViewRow In SJ_Plus_DG.Rows
            If Not GR.IsNewRow AndAlso Val(GR.Cells("Quantity").Value & "") > 0 Then
                Lines.Add(GR.Cells("ItemCode").Value & " | " & GR.Cells("ItemName").Value & " | " & GR.Cells("Process_Name").Value & " " & GR.Cells("Process_No").Value & " | " & Val(GR.Cells("Quantity").Value & "") & " | " & GR.Cells("Unit").Value)
            End If
        Next
        ' With no printer installed the preview cannot run; the print-out page is shown instead, as the Report screen's Print does.
        If PrinterSettings.InstalledPrinters.Count = 0 Then
            Report.Show_PrintOut_Html("<html><body><pre>" & System.Net.WebUtility.HtmlEncode(String.Join(vbCrLf, Lines)) & "</pre></body></html>")
            Exit Sub
        End If
        Dim Doc As New PrintDocument
        Doc.DocumentName = "DC " & Val(SJ_No.Text)
        AddHandler Doc.PrintPage, Sub(s As Object, pe As PrintPageEventArgs)
                                      Dim Y As Single = pe.MarginBounds.Top
                                      Using F As New Font("Arial", 10)
                                          For Each L In Lines
                                              pe.Graphics.DrawString(L, F, Brushes.Black, pe.MarginBounds.Left, Y)
                                              Y = Y + F.GetHeight(pe.Graphics) + 4
                                          Next
                                      End Using
                                  End Sub
        Dim Preview As New PrintPreviewDialog
        Preview.Document = Doc
        Preview.Show()
    End Sub
End Class
