Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    ' ---- export details ----
    ''' <summary>
    ''' The amount in words follows the currency symbol the user picks (the last character of the
    ''' entry). The list's own text set at start-up or by a reopened document leaves the words alone.
    ''' </summary>
    Private Sub CurrencySymbol_CB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CurrencySymbol_CB.SelectedIndexChanged
        If Not CurrencySymbol_CB.Focused Then Exit Sub
        If Len(Trim(CurrencySymbol_CB.Text)) > 0 Then CurrencySymbol_TB.Text = Trim(CurrencySymbol_CB.Text).Substring(Len(Trim(CurrencySymbol_CB.Text)) - 1)
    End Sub

    ''' <summary>A country picked by name gives its two-letter code and, when none is set, its currency.</summary>
    Private Sub CountryName_CB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CountryName_CB.SelectedIndexChanged, CountryName_CB.Leave
        If Len(Trim(CountryName_CB.Text)) = 0 Then Exit Sub
        Dim RI As Globalization.RegionInfo = Region_Where(Function(R) StrComp(R.EnglishName, Trim(CountryName_CB.Text), CompareMethod.Text) = 0)
        If RI Is Nothing Then Exit Sub
        ED_country_code.Text = RI.TwoLetterISORegionName
        If Len(Trim(ED_foreign_currency.Text)) = 0 Then ED_foreign_currency.Text = RI.ISOCurrencySymbol
    End Sub

    ''' <summary>The first region (of the specific cultures) that Match accepts, or Nothing.</summary>
    Private Function Region_Where(ByVal Match As Func(Of Globalization.RegionInfo, Boolean)) As Globalization.RegionInfo
        For Each CI As Globalization.CultureInfo In Globalization.CultureInfo.GetCultures(Globalization.CultureTypes.SpecificCultures)
            Dim RI As Globalization.RegionInfo
            Try
                RI = New Globalization.RegionInfo(CI.Name)
            Catch ex As ArgumentException
                Continue For
            End Try
            If Match(RI) Then Return RI
        Next
        Return Nothing
    End Function

    ''' <summary>The country code is upper case and the head-panel copy shows the same code.</summary>
    Private Sub ED_country_code_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ED_country_code.SelectedIndexChanged, ED_country_code.Leave
        If ED_country_code.Text <> UCase(ED_country_code.Text) Then ED_country_code.Text = UCase(ED_country_code.Text)
        If ED_country_2_code.Text <> ED_country_code.Text Then ED_country_2_code.Text = ED_country_code.Text
    End Sub

    Private Sub ExchangeValue_TB_TextChanged(sender As Object, e As EventArgs) Handles ExchangeValue_TB.TextChanged
        If ExchangeValue_2_TB.Text <> ExchangeValue_TB.Text Then ExchangeValue_2_TB.Text = ExchangeValue_TB.Text
    End Sub

    ''' <summary>A typed shipping-bill date (dd/MM/yyyy) moves the date picker beside it.</summary>
    Private Sub ED_ship_bill_date_TextChanged(sender As Object, e As EventArgs) Handles ED_ship_bill_date.TextChanged
        Dim D As Date
        If Date.TryParseExact(Trim(ED_ship_bill_date.Text), "dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, D) AndAlso ED_ship_bill_date_DTP.Value.Date <> D Then ED_ship_bill_date_DTP.Value = D
    End Sub

    Private Sub ED_ship_bill_date_KeyDown(sender As Object, e As KeyEventArgs) Handles ED_ship_bill_date.KeyDown
        If e.KeyCode = Keys.Enter Then e.Handled = True : Export_Details_GroupBox.SelectNextControl(ED_ship_bill_date, True, True, True, True)
    End Sub

    ' ---- reference fields: F4 or a double click opens the help list of the field ----
    Private Sub De_Main_DataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles De_Main_DataGridView.KeyDown
        If e.KeyCode = Keys.F4 Then e.Handled = True : Ref_Help_Open()
    End Sub

    Private Sub De_Main_DataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles De_Main_DataGridView.CellDoubleClick
        If e.RowIndex >= 0 Then Ref_Help_Open()
    End Sub

    ''' <summary>Leaving the reference fields for anywhere but their help list hides the list.</summary>
    Private Sub De_Main_DataGridView_Leave(sender As Object, e As EventArgs) Handles De_Main_DataGridView.Leave
        ' Focus reaches the next control only after Leave, so the check waits for it.
        If IsHandleCreated Then BeginInvoke(Sub() If Not Ref_Help_ListBox.Focused Then Ref_Help_ListBox.Visible = False)
    End Sub

    Private Sub Ref_Help_Open()
        If Ref_Help_ListBox.Items.Count = 0 Then Exit Sub
        Ref_Help_ListBox.Visible = True
        Ref_Help_ListBox.BringToFront()
        If Ref_Help_ListBox.SelectedIndex < 0 Then Ref_Help_ListBox.SelectedIndex = 0
        Ref_Help_ListBox.Focus()
    End Sub

    ' ---- pending list: a changed month range lists again ----
    Private Sub PLS_MonthBefore_CoBx_Changed(sender As Object, e As EventArgs) Handles PLS_MonthBefore_CoBx.SelectedIndexChanged, PLS_MonthBefore_CoBx.Leave, PLS_MonthBefore_CoBx.TextChanged
        If Other_Reference_GBx.Visible Then Open_PendingList()
    End Sub

    ''' <summary>A true copy is the preview of the document with the signature image printed on it.</summary>
    Private Sub True_Copy_Btn_Click(sender As Object, e As EventArgs) Handles True_Copy_Btn.Click
        PrintSignImage_CB.Checked = True
        PrintView_or_Save(1)
    End Sub

    ''' <summary>Widens the setting window to the whole width of the form, and back.</summary>
    Private Sub WidthIncrease_Button_Click(sender As Object, e As EventArgs) Handles WidthIncrease_Button.Click
        With Setting_TabControl
            If .Tag Is Nothing Then .Tag = New Rectangle(.Location, .Size)
            Dim Was As Rectangle = CType(.Tag, Rectangle)
            If .Width = Was.Width Then
                .SetBounds(0, .Top, Me.ClientSize.Width, .Height)
            Else
                .Bounds = Was
            End If
            .BringToFront()
        End With
    End Sub

    ''' <summary>The background colour chosen under "BackGround Color Change" colours the window.</summary>
    Private Sub FontBGColorComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FontBGColorComboBox.SelectedIndexChanged
        If FontBGColorComboBox.Text.StartsWith("#") Then Me.BackColor = ConvertToRbg(FontBGColorComboBox.Text)
    End Sub

    ' ---- floating boxes and pick lists ----
    Private Sub Floating_Enter(sender As Object, e As EventArgs) Handles Einv_Irn_Group.Enter, Export_Details_GroupBox.Enter, Other_GroupBox1.Enter, Other_Reference_GBx.Enter, ProductGroupBox2.Enter, Setting_Tax_GroupBox.Enter, TM_GroupBox.Enter, PrintPage_OuterView.Enter
        CType(sender, Control).BringToFront()
    End Sub

    Private Sub Other_Reference_GBx_VisibleChanged(sender As Object, e As EventArgs) Handles Other_Reference_GBx.VisibleChanged
        If Other_Reference_GBx.Visible Then Other_Reference_GBx.BringToFront()
    End Sub

    ''' <summary>A click on the empty part of a page closes the pick lists left open over it.</summary>
    Private Sub Page_Click(sender As Object, e As EventArgs) Handles TabPage1.Click, Setting_Tax_TabPage.Click, Total_Help_TabPage.Click
        CustListGroupBox2.Visible = False : ProductGroupBox2.Visible = False : Ref_Help_ListBox.Visible = False : Prn_Method_List.Visible = False : Eway_VehicleNo_DG.Visible = False
    End Sub

    Private Sub CellMa_Leave(sender As Object, e As EventArgs) Handles CellMa.Leave
        CellMa.Visible = False
    End Sub

    Private Sub Cust_DataGridView_Main_Enter(sender As Object, e As EventArgs) Handles Cust_DataGridView_Main.Enter, Cust_DataGridView.Enter
        CustListGroupBox2.Visible = True
        CustListGroupBox2.BringToFront()
    End Sub

    ''' <summary>The list title shows the party under the cursor, as on Manufacturer.</summary>
    Private Sub Cust_DataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles Cust_DataGridView.CellEnter, Cust_DataGridView.CellContentClick, Cust_DataGridView_Main.CellContentClick, HelpCVDataGridView.CellContentClick
        Dim G As DataGridView = CType(sender, DataGridView)
        If e.RowIndex < 0 Or Not G.Columns.Contains("ID") Then Exit Sub
        CustListGroupBox2.Text = "       >>>CV  List - " & G.Rows(e.RowIndex).Cells("ID").Value & " " & If(G.Columns.Contains(VCName), G.Rows(e.RowIndex).Cells(VCName).Value, "")
    End Sub

    Private Sub Goto_ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Goto_ListBox.SelectedIndexChanged
        ListMenuItemSelected = Goto_ListBox.SelectedIndex
    End Sub

    ''' <summary>Leaving the party list for anywhere but the name boxes closes it.</summary>
    Private Sub Cust_DataGridView_Main_Leave(sender As Object, e As EventArgs) Handles Cust_DataGridView_Main.Leave, Cust_DataGridView.Leave
        If IsHandleCreated Then BeginInvoke(Sub() If Not (CustListGroupBox2.ContainsFocus Or De_Name_TB.Focused Or De_Ship_Name_TB.Focused) Then CustListGroupBox2.Visible = False)
    End Sub

    ' ---- document direction: the document types and sub types of that direction ----
    ''' <summary>
    ''' IN or OUT gives the lists of the setting's document type and transaction sub type (the
    ''' In_ and Out_ lists beside them), which the settings save keeps with the direction.
    ''' </summary>
    Private Sub De_Document_Direction_CheckedChanged(sender As Object, e As EventArgs) Handles De_Document_In_RadioButton.CheckedChanged, De_Document_Out_RadioButton.CheckedChanged
        If Not CType(sender, RadioButton).Checked Then Exit Sub
        Dim Inward As Boolean = De_Document_In_RadioButton.Checked
        Trans_ListFrom(TransactionSubType_Cbx, If(Inward, In_Trans_Sub_Type_Cbx, Out_Trans_Sub_Type_Cbx))
        Trans_ListFrom(DocumentType_Cbx, If(Inward, In_Doc_Type_Cbx, Out_Doc_Type_Cbx))
    End Sub

    ''' <summary>Box takes the items of From; its text stays when the new list holds it.</summary>
    Private Sub Trans_ListFrom(ByVal Box As ComboBox, ByVal From As ComboBox)
        Dim Was As String = Box.Text
        Box.Items.Clear()
        For Each It As Object In From.Items
            Box.Items.Add(It)
        Next
        Box.Text = If(Box.Items.Contains(Was), Was, "")
    End Sub

    ' ---- item grid, product list and setting grids ----
    Private Sub De_Item_Main_Generator_DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles De_Item_Main_Generator_DG.CellContentClick
        If e.RowIndex >= 0 Then GRow = e.RowIndex
    End Sub

    Private Sub De_Item_Main_Generator_DG_Enter(sender As Object, e As EventArgs) Handles De_Item_Main_Generator_DG.Enter
        CustListGroupBox2.Visible = False
    End Sub

    ''' <summary>The list title shows the product under the cursor.</summary>
    Private Sub De_ProductDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles De_ProductDataGridView.CellEnter, De_ProductDataGridView.CellContentClick
        If e.RowIndex >= 0 Then ProductGroupBox2.Text = "Product - " & CustCell(De_ProductDataGridView, e.RowIndex, "ItemCode") & " " & CustCell(De_ProductDataGridView, e.RowIndex, "ItemName")
    End Sub

    ''' <summary>A product column resized in the list keeps that width in the Master Product setting.</summary>
    Private Sub De_ProductDataGridView_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs) Handles De_ProductDataGridView.ColumnWidthChanged
        For Each R As DataGridViewRow In De_MasterItem_Setup_DG.Rows
            If Not R.IsNewRow AndAlso Cs(R.Cells(De_MIt_DBName.Name).Value) = e.Column.Name Then R.Cells(De_MIt_Width.Name).Value = e.Column.Width
        Next
    End Sub

    Private Sub De_ProductDataGridView_Enter(sender As Object, e As EventArgs) Handles De_ProductDataGridView.Enter
        ProductGroupBox2.BringToFront()
    End Sub

    ''' <summary>Leaving the product list for anywhere but its own box closes it.</summary>
    Private Sub De_ProductDataGridView_Leave(sender As Object, e As EventArgs) Handles De_ProductDataGridView.Leave
        If IsHandleCreated Then BeginInvoke(Sub() If Not ProductGroupBox2.ContainsFocus Then ProductGroupBox2.Visible = False)
    End Sub

    Private Sub De_Item_Setting_DataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles De_Item_Setting_DataGridView.CellContentClick
        If e.RowIndex >= 0 Then De_Item_Setting_DataGridView_CellEnter(sender, e)
    End Sub

    ''' <summary>
    ''' The picked field (a Master Main row, or a column of the document's values) is chosen in the
    ''' list of einv_main fields the print names.
    ''' </summary>
    Private Sub Main_Field_Pick(sender As Object, e As DataGridViewCellEventArgs) Handles De_Main_BEnd_DataGridView.CellContentClick, Transaction_Main_DG.CellContentClick, Transaction_Main_DG.CellEnter
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        Dim F As String = If(sender Is Transaction_Main_DG, Transaction_Main_DG.Columns(e.ColumnIndex).Name, Cs(De_Main_BEnd_DataGridView.Rows(e.RowIndex).Cells(DeM_MDbName.Name).Value))
        De_Main_BEnd_ListBox.SelectedIndex = De_Main_BEnd_ListBox.FindStringExact(F)
    End Sub

    Private Sub De_Main_DataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles De_Main_DataGridView.CellContentClick
        If e.RowIndex >= 0 And e.ColumnIndex = DeF_Value.Index Then De_Main_DataGridView.BeginEdit(True)
    End Sub

    Private Sub De_Main_DataGridView_DoubleClick(sender As Object, e As EventArgs) Handles De_Main_DataGridView.DoubleClick
        If De_Main_DataGridView.CurrentCell IsNot Nothing Then Ref_Help_Open()
    End Sub

    Private Sub De_Main_DataGridView_Enter(sender As Object, e As EventArgs) Handles De_Main_DataGridView.Enter
        CustListGroupBox2.Visible = False
    End Sub

    Private Sub Ref_Help_ListBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ref_Help_ListBox.SelectedIndexChanged
        If Ref_Help_ListBox.SelectedIndex >= 0 Then ToolTip_ALL.SetToolTip(Ref_Help_ListBox, Ref_Help_ListBox.SelectedItem.ToString)
    End Sub

    ''' <summary>As on the product print grid: closes the preview and marks the font-colour column (5).</summary>
    Private Sub De_PrintSetup_Main_DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles De_PrintSetup_Main_DataGridView1.CellEnter, De_PrintSetup_Main_DataGridView1.CellContentClick
        If e.ColumnIndex < 0 Then Exit Sub
        PrintView_Close_Btn.PerformClick()
        ListVisible_LB.Text = If(StrComp(De_PrintSetup_Main_DataGridView1.Columns(e.ColumnIndex).Name, De_Print_M_DG_FontColor.Name) = 0, 5, 0)
    End Sub

    ' ---- print buttons ----
    Private Sub Print_Buttons_MouseEnter(sender As Object, e As EventArgs) Handles PrintButton.MouseEnter, PrintPreviewButton.MouseEnter
        ToolTip_ALL.SetToolTip(CType(sender, Control), If(sender Is PrintButton, "Save and print ", "Preview ") & Current_Master.Text.Replace("Transaction-", "") & " " & PPTrn_TextBox.Text)
    End Sub

    ''' <summary>A true copy is a preview too: it waits while a preview is being made.</summary>
    Private Sub PrintPreviewButton_EnabledChanged(sender As Object, e As EventArgs) Handles PrintPreviewButton.EnabledChanged
        True_Copy_Btn.Enabled = PrintPreviewButton.Enabled
    End Sub

    ' ---- e-way bill: vehicle list, number, dates ----
    ''' <summary>A vehicle box shows the list of earlier vehicles (filled by the "M" button) under it.</summary>
    Private Sub Vehicle_Number_Enter(sender As Object, e As EventArgs) Handles EW_vehicle_number.Enter, EwInv_vehicle_number.Enter
        If Eway_VehicleNo_DG.Rows.Count = 0 Then Exit Sub
        Dim Box As Control = CType(sender, Control)
        Eway_VehicleNo_DG.Location = EwayInvoice_Panel.PointToClient(Box.PointToScreen(New Point(0, Box.Height)))
        Eway_VehicleNo_DG.Visible = True
        Eway_VehicleNo_DG.BringToFront()
    End Sub

    Private Sub Vehicle_Number_Leave(sender As Object, e As EventArgs) Handles EW_vehicle_number.Leave, EwInv_vehicle_number.Leave
        If IsHandleCreated Then BeginInvoke(Sub() If Not Eway_VehicleNo_DG.Focused Then Eway_VehicleNo_DG.Visible = False)
    End Sub

    Private Sub EsayBillNo_LB_Click(sender As Object, e As EventArgs) Handles EsayBillNo_LB.Click
        If Len(Trim(EsayBillNo_LB.Text)) > 0 Then Clipboard.SetText(Trim(EsayBillNo_LB.Text))
    End Sub

    ''' <summary>The e-invoice document date (dd/MM/yyyy) is also the e-way bill's document date.</summary>
    Private Sub Td_document_date_TextChanged(sender As Object, e As EventArgs) Handles Td_document_date.TextChanged
        Dim D As Date
        If Date.TryParseExact(Trim(Td_document_date.Text), "dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, D) Then EW_document_date.Value = D
    End Sub

    ' ---- e-invoice and export fields ----
    ''' <summary>The setting's document type is the type of the document on screen when the user changes it.</summary>
    Private Sub Set_Document_Type_CB_Changed(sender As Object, e As EventArgs) Handles Set_Document_Type_CB.SelectedIndexChanged, Set_Document_Type_CB.TextChanged
        If Set_Document_Type_CB.Focused And Len(Trim(Set_Document_Type_CB.Text)) > 0 Then DocumentType_CB.Text = Set_Document_Type_CB.Text
    End Sub

    ''' <summary>"N" in the list means no e-commerce operator: the GSTIN sent stays empty.</summary>
    Private Sub Td_ecommerce_gstin_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Td_ecommerce_gstin.SelectedIndexChanged
        If Td_ecommerce_gstin.Text = "N" Then Td_ecommerce_gstin.Text = ""
    End Sub

    ''' <summary>
    ''' A foreign currency can be converted (Get Exchange Value) and gives its symbol (from the
    ''' regions using that ISO code), which picks the matching currency symbol entry.
    ''' </summary>
    Private Sub ED_foreign_currency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ED_foreign_currency.SelectedIndexChanged
        Dim Code As String = UCase(Trim(ED_foreign_currency.Text))
        Get_Exchange_Value.Enabled = Len(Code) > 0 And Code <> "INR"
        Dim RI As Globalization.RegionInfo = Region_Where(Function(R) R.ISOCurrencySymbol = Code)
        If RI IsNot Nothing Then CurrencySymbol_TB.Text = RI.CurrencySymbol
    End Sub

    ''' <summary>The saved currency symbol entry follows the symbol when an entry of its list ends with it.</summary>
    Private Sub CurrencySymbol_TB_TextChanged(sender As Object, e As EventArgs) Handles CurrencySymbol_TB.TextChanged
        If Len(Trim(CurrencySymbol_TB.Text)) = 0 Or CurrencySymbol_CB.Focused Then Exit Sub
        For Each It As Object In CurrencySymbol_CB.Items
            If It.ToString.EndsWith(Trim(CurrencySymbol_TB.Text)) Then CurrencySymbol_CB.Text = It.ToString : Exit For
        Next
    End Sub

    Private Sub ED_export_duty_TextChanged(sender As Object, e As EventArgs) Handles ED_export_duty.TextChanged
        ED_export_duty.BackColor = If(Len(Trim(ED_export_duty.Text)) = 0 Or IsNumeric(ED_export_duty.Text), Color.White, Color.MistyRose)
    End Sub

    ''' <summary>Shown, the export details offer the ports (code and name) of this client's earlier documents.</summary>
    Private Sub Export_Details_GroupBox_VisibleChanged(sender As Object, e As EventArgs) Handles Export_Details_GroupBox.VisibleChanged
        If Not Export_Details_GroupBox.Visible Or Len(Trim(Trans_md_transaction_main_Form)) = 0 Then Exit Sub
        Dim Code As String = ED_port_code.Text, Port As String = PortName_TB.Text
        ED_port_code.Items.Clear() : PortName_TB.Items.Clear()
        For Each R As DataRow In Param_Table("SELECT exp_port_code, MAX(Port_of_Loading) FROM " & Trim(Trans_md_transaction_main_Form) & " WHERE Clientid=@p0 AND LENGTH(exp_port_code) > 0 GROUP BY exp_port_code ORDER BY exp_port_code", ClientID_Module).Rows
            ED_port_code.Items.Add(Cs(R(0))) : PortName_TB.Items.Add(Cs(R(1)))
        Next
        ED_port_code.Text = Code : PortName_TB.Text = Port
    End Sub

    ''' <summary>Port code and port name are picked as a pair (as state and state code); the code is kept in capitals.</summary>
    Private Sub ED_port_code_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ED_port_code.SelectedIndexChanged
        If ED_port_code.SelectedIndex >= 0 And ED_port_code.SelectedIndex < PortName_TB.Items.Count And PortName_TB.SelectedIndex <> ED_port_code.SelectedIndex Then PortName_TB.SelectedIndex = ED_port_code.SelectedIndex
        If ED_port_code.Text <> UCase(ED_port_code.Text) Then ED_port_code.Text = UCase(ED_port_code.Text)
    End Sub

    ''' <summary>The port picked by name is the document's port of loading (its reference field) and gives its code.</summary>
    Private Sub PortName_TB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PortName_TB.SelectedIndexChanged
        If PortName_TB.SelectedIndex >= 0 And PortName_TB.SelectedIndex < ED_port_code.Items.Count And ED_port_code.SelectedIndex <> PortName_TB.SelectedIndex Then ED_port_code.SelectedIndex = PortName_TB.SelectedIndex
        For Each R As DataGridViewRow In De_Main_DataGridView.Rows
            If Cs(R.Cells(DeF_DbName.Name).Value) = "Port_of_Loading" Then R.Cells(DeF_Value.Name).Value = PortName_TB.Text : De_Main_DatagridView_EndEdit(DeF_Value.Index, R.Index)
        Next
    End Sub

    ''' <summary>The buyer's pincode on the e-invoice panel follows the party's, as its GSTIN does.</summary>
    Private Sub ZipTB_TextChanged(sender As Object, e As EventArgs) Handles ZipTB.TextChanged
        buy_pincode.Text = Trim(ZipTB.Text)
    End Sub

    Private Sub ZipTB_Leave(sender As Object, e As EventArgs) Handles ZipTB.Leave
        ZipTB.Text = Trim(ZipTB.Text)
    End Sub

    ''' <summary>The despatch party's ID is the despatch code of the e-invoice.</summary>
    Private Sub TextBox15_TextChanged(sender As Object, e As EventArgs) Handles TextBox15.TextChanged
        Despatch_VC_Code.Text = TextBox15.Text
    End Sub

    ''' <summary>The name typed for the first after-tax charge is the name of its totals line.</summary>
    Private Sub Total_help_TB_11_TextChanged(sender As Object, e As EventArgs) Handles Total_help_TB_11.TextChanged
        Dim R As Integer = CInt(Val(RNo_11.Text))
        If Total_help_CB_11.Checked And Len(Trim(Total_help_TB_11.Text)) > 0 And Len(Trim(RNo_11.Text)) > 0 And R >= 0 And R < Total_Main_DG.Rows.Count Then Total_Main_DG.Rows(R).Cells(TG_Name.Name).Value = Total_help_TB_11.Text
    End Sub

    ''' <summary>Intra- or inter-state decides the tax split: a click recalculates, a change redoes the tax summary.</summary>
    Private Sub InterStateorLocal_TB_Click(sender As Object, e As EventArgs) Handles InterStateorLocal_TB.Click
        De_Calculate()
    End Sub

    Private Sub InterStateorLocal_TB_TextChanged(sender As Object, e As EventArgs) Handles InterStateorLocal_TB.TextChanged
        If ActivateADD01 = 0 And De_Item_Main_Generator_DG.Rows.Count > 0 Then TaxRowCalculate()
    End Sub

    Private Sub ProductVsCustomer_CB_CheckedChanged(sender As Object, e As EventArgs) Handles ProductVsCustomer_CB.CheckedChanged
        If Not ProductVsCustomer_CB.Checked Then ProductVsCustomer_GB.Visible = False
    End Sub

End Class
