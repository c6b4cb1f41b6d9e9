Imports System.Linq

Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    ' Column name -> MySQL type of einv_main / einv_items / md_ledger, read once per form.
    Private Trans_Columns As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)

    Private Function Trans_TableColumns(ByVal Table As String) As Dictionary(Of String, String)
        If Not Trans_Columns.ContainsKey(Table) Then
            Dim D As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each R As DataRow In Param_Table("SHOW COLUMNS FROM " & Table).Rows
                D(Cs(R("Field"))) = LCase(Cs(R("Type")))
            Next
            Trans_Columns(Table) = D
        End If
        Return Trans_Columns(Table)
    End Function

    ''' <summary>
    ''' Adds a value for a column the table has (others are skipped), typed as the column is:
    ''' numbers through Val, dates as dates (blank or bad text as NULL), text cut to its length.
    ''' </summary>
    Private Sub Trans_Put(ByVal Cols As Dictionary(Of String, String), ByVal N As List(Of String), ByVal V As List(Of Object), ByVal Name As String, ByVal Value As Object)
        If Not Cols.ContainsKey(Name) OrElse N.Contains(Name, StringComparer.OrdinalIgnoreCase) Then Exit Sub
        Dim Ty As String = Cols(Name)
        Dim S As String = If(Value Is Nothing OrElse IsDBNull(Value), "", If(TypeOf Value Is Date, CDate(Value).ToString("yyyy-MM-dd"), CStr(Value)))
        Dim O As Object
        If Ty.StartsWith("date") Then
            Dim Dt As Date
            O = If(Date.TryParseExact(Trim(S), {"yyyy-MM-dd", "dd/MM/yyyy", "d/M/yyyy", "dd-MM-yyyy"}, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, Dt), CObj(Dt), DBNull.Value)
        ElseIf Ty.Contains("int") Or Ty.StartsWith("double") Or Ty.StartsWith("decimal") Or Ty.StartsWith("float") Then
            O = Val(S)
        Else
            Dim L As Integer = If(Ty.Contains("("), CInt(Val(Ty.Substring(Ty.IndexOf("(") + 1))), 0)
            O = If(L > 0 And S.Length > L, S.Substring(0, L), S)
        End If
        N.Add(Name) : V.Add(O)
    End Sub

    Private Function Trans_UniqueKey() As String
        Return Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(De_No.Text)
    End Function

    ''' <summary>
    ''' Way 1 previews; Way 2 saves the document: einv_main (header, party, ship-to, export,
    ''' reference fields and every total line), einv_items (one row a line) and, with ledger
    ''' posting on, md_ledger (party against the taxable value, each tax, TCS and charge, and the
    ''' rounding), all under FY|-|Client|-|Company|-|Master|-|No after removing what was there;
    ''' Way 3 saves and prints.
    ''' </summary>
    Private Sub PrintView_or_Save(ByVal Way As Integer)
        If Way = 1 Then PrintPreview_PDF_Execute(1) : Exit Sub
        De_Calculate()
        PPTrn_TextBox.Text = Trans_DocNumberText()
        Dim Key As String = Trans_UniqueKey()
        Dim MainT As String = Trim(Trans_md_transaction_main_Form), ItemT As String = Trim(Trans_md_transaction_item_Form)
        Param_Execute("Delete from " & MainT & " Where Uniquekey=@p0", Key)
        Param_Execute("Delete from " & ItemT & " Where Uniquekey=@p0", Key)
        Save_All_Ledger_Remove_If_Available()
        Dim N As New List(Of String), V As New List(Of Object)
        Trans_MainValues(Key, N, V)
        Dim Dt As String = De_Dated.Value.ToString("yyyy-MM-dd")
        Param_Insert(MainT, N.ToArray(), V.ToArray())

        Dim IC = Trans_TableColumns(ItemT)
        Dim Lines As Integer = 0
        For Each R As DataGridViewRow In De_Item_Main_Generator_DG.Rows
            If R.IsNewRow OrElse (Cs(ItemCellObj(R.Index, "ItemCode")) = "" And ItemVal(R.Index, "Quantity") = 0) Then Continue For
            Dim ItemNames As New List(Of String), ItemValues As New List(Of Object)
            For Each H In {"Dated", "A_Dated", "Document_Date"}
                Trans_Put(IC, ItemNames, ItemValues, H, Dt)
            Next
            Trans_Put(IC, ItemNames, ItemValues, "Transaction_1", Current_Master.Text) : Trans_Put(IC, ItemNames, ItemValues, "Transaction_2", App_Document_ComboBox.Text)
            Trans_Put(IC, ItemNames, ItemValues, "No_", Val(De_No.Text)) : Trans_Put(IC, ItemNames, ItemValues, "A_No_", PPTrn_TextBox.Text)
            Trans_Put(IC, ItemNames, ItemValues, "Supply_Type", Trn_SupplyType_Cbx.Text) : Trans_Put(IC, ItemNames, ItemValues, "Document_Type", DocumentType_CB.Text)
            Trans_Put(IC, ItemNames, ItemValues, "Document_Number", PPTrn_TextBox.Text) : Trans_Put(IC, ItemNames, ItemValues, "Co_gstin", CompanyAddressGSTNO_Module)
            Trans_Put(IC, ItemNames, ItemValues, "CV_Code", Cust_ID.Text) : Trans_Put(IC, ItemNames, ItemValues, "CV_gstin", J_GSTNo.Text) : Trans_Put(IC, ItemNames, ItemValues, "CV_Name", De_Name_TB.Text)
            Trans_Put(IC, ItemNames, ItemValues, "CompanyID", CompanyID_Module) : Trans_Put(IC, ItemNames, ItemValues, "Financial_Year", Financial_Year_Module)
            Trans_Put(IC, ItemNames, ItemValues, "Clientid", ClientID_Module) : Trans_Put(IC, ItemNames, ItemValues, "UniqueKey", Key)
            ' Signed quantity the stock sums read: + in, - out, when the document moves stock (Stock Validated).
            Trans_Put(IC, ItemNames, ItemValues, "Stock", If(De_StockValidated_Yes_RadioButton.Checked, If(De_Document_In_RadioButton.Checked, 1, -1) * ItemVal(R.Index, "Quantity"), 0))
            ' The document's own values first: a line's cells cannot override its key or header.
            For Each C As DataGridViewColumn In De_Item_Main_Generator_DG.Columns
                If Cs(R.Cells(C.Index).Value) <> "" Then Trans_Put(IC, ItemNames, ItemValues, C.Name, R.Cells(C.Index).Value)
            Next
            Param_Insert(ItemT, ItemNames.ToArray(), ItemValues.ToArray())
            Lines += 1
        Next
        If De_LedgerPosting_Yes_RadioButton.Checked Then Save_Ledger_Postings(Key)
        NewNoLB.Text = NewNoGet(Current_Master.Text, 1)
        ModifyButton.Enabled = True
        SaveButton.Enabled = False
        If Way = 3 Then PrintPreview_PDF_Execute(2)
    End Sub

    ''' <summary>The einv_main column values of the document as it stands on the form.</summary>
    Private Sub Trans_MainValues(ByVal Key As String, ByVal N As List(Of String), ByVal V As List(Of Object))
        Dim MC = Trans_TableColumns(Trim(Trans_md_transaction_main_Form))
        Dim P = Sub(Name As String, Value As Object) Trans_Put(MC, N, V, Name, Value)
        Dim Dt As String = De_Dated.Value.ToString("yyyy-MM-dd")
        P("Dated", Dt) : P("Transaction_1", Current_Master.Text) : P("Transaction_2", App_Document_ComboBox.Text)
        P("No_", Val(De_No.Text)) : P("A_No_", PPTrn_TextBox.Text) : P("A_Dated", Dt)
        P("credit_cash_bank", Payment_Type_Cbx.Text) : P("transction_supply_type", Trn_SupplyType_Cbx.Text)
        P("transction_charge_type", Td_charge_type.Text) : P("transction_Igst_on_intra", Td_Igst_on_intra.Text)
        P("transction_ecommerce_gstin", Td_ecommerce_gstin.Text) : P("document_document_type", DocumentType_CB.Text)
        P("document_document_number", PPTrn_TextBox.Text) : P("document_document_date", De_Dated.Value.ToString("dd/MM/yyyy"))
        P("Co_gstin", CompanyAddressGSTNO_Module) : P("Co_legal_name", CompanyLegalName_Module) : P("Co_Name", CompanyName_Module)
        P("Co_address1", CompanyAddressLine1_Module) : P("Co_address2", CompanyAddressLine2_Module) : P("Co_location", CompanyLocality_Module)
        P("Co_pincode", CompanyPinCode_Module) : P("Co_state_code", CompanyFromStateCode_Module) : P("Co_state_Name", CompanyState_Module)
        P("Co_phone_number", CompanyPhoneNo_Module) : P("Co_email", CompanyEmailID_Module)
        P("Name", De_Name_TB.Text) : P("CV_Code", Cust_ID.Text) : P("CV_gstin", J_GSTNo.Text) : P("Tax2_No", J_GSTNo.Text) : P("CV_Name", De_Name_TB.Text)
        P("CV_trade_name", De_Name_TB.Text) : P("CV_place_of_supply", StateTB.Text) : P("CV_address1", J_Address.Text)
        P("CV_address_200", J_Address.Text) : P("CV_location", CityTB.Text) : P("CV_pincode", ZipTB.Text)
        P("CV_state_code", State_Code.Text) : P("CV_state_Name", StateTB.Text) : P("CV_Country", CountryTB.Text)
        P("CV_phone_number", J_MobileNo.Text) : P("CV_email", J_Mail_ID.Text)
        P("ship_VCode", Ship_Cust_ID.Text) : P("ship_gstin", De_Ship_GSTNo_TB.Text) : P("ship_legal_name", De_Ship_Name_TB.Text)
        P("ship_trade_name", De_Ship_Name_TB.Text) : P("ship_address1", De_Ship_Address.Text) : P("ship_address_200", De_Ship_Address.Text)
        P("ship_location", De_Ship_City_Cbx.Text) : P("ship_pincode", De_Ship_Zip_TB.Text) : P("ship_state_code", De_Ship_StateCode_Cbx.Text)
        P("ship_state_Name", De_Ship_State_CBx.Text) : P("ship_Country", De_Ship_Country_Cbx.Text) : P("ship_MobileNo", De_Ship_MobileNo_TB.Text)
        P("ship_eMailid", De_Ship_Mail_TB.Text)
        P("Place_Of_Supply_State", If(De_Ship_State_CBx.Text <> "", De_Ship_State_CBx.Text, StateTB.Text))
        P("Place_Of_Supply_StateCode", If(De_Ship_StateCode_Cbx.Text <> "", De_Ship_StateCode_Cbx.Text, State_Code.Text))
        P("exp_ship_bill_number", ED_ship_bill_number.Text) : P("exp_ship_bill_date", ED_ship_bill_date.Text) : P("exp_port_code", ED_port_code.Text)
        P("exp_refund_claim", Ed_refund_claim.Text) : P("exp_foreign_currency", ED_foreign_currency.Text) : P("exp_country_code", ED_country_code.Text)
        P("exp_export_duty", ED_export_duty.Text) : P("exp_Currency_Symble", CurrencySymbol_CB.Text) : P("exp_Exchange_Value", ExchangeValue_TB.Text)
        P("print_method", Method_Cbx.Text)
        ' Reference fields the user filled (dates in their saved yyyy-MM-dd form).
        For Each R As DataGridViewRow In De_Main_DataGridView.Rows
            Dim SV As String = Cs(R.Cells(Def_SValue.Name).Value)
            P(Cs(R.Cells(DeF_DbName.Name).Value), If(SV <> "", SV, R.Cells(DeF_Value.Name).Value))
        Next
        Dim T0 As DataGridViewRow = De_Total_DataGridView4.Rows(0)
        ' A document with GST keeps its CGST/SGST/IGST totals in Tax1/Tax2/Tax3 (as the HSN rates
        ' fill the Tax1..Tax3 percents and the sales/purchase reports read them).
        If Val(CStr(T0.Cells(De_Tot_Total_GST_Tax.Name).Value)) <> 0 Then P("Tax1", T0.Cells(De_Tot_Cgst.Name).Value) : P("Tax2", T0.Cells(De_Tot_Sgst.Name).Value) : P("Tax3", T0.Cells(De_Tot_Igst.Name).Value)
        ' Every line of the totals list is stored in the einv_main column it names.
        For Each R As DataGridViewRow In Total_Main_DG.Rows
            If Not R.IsNewRow Then P(Cs(R.Cells(TG_DBName.Name).Value), R.Cells(TG_TotalAmt.Name).Value)
        Next
        For Each A In {New With {.Col = "Add1name", .RNo = RNo_11}, New With {.Col = "Add2name", .RNo = RNo_12}, New With {.Col = "Add3name", .RNo = RNo_13}, New With {.Col = "Add4name", .RNo = RNo_14}}
            If Val(A.RNo.Text) >= 0 And Val(A.RNo.Text) < Total_Main_DG.Rows.Count Then P(A.Col, Total_Main_DG.Rows(CInt(Val(A.RNo.Text))).Cells(TG_Name.Name).Value)
        Next
        P("Total_QTY", T0.Cells(De_Tot_Qty.Name).Value) : P("TCS_Per", T0.Cells(De_Tot_TCS_Percent.Name).Value) : P("TCS_Amt", T0.Cells(De_Tot_TCS.Name).Value)
        P("Total_Amount", T0.Cells(De_Tot_Total_Amount.Name).Value) : P("Total_Tax_GST", T0.Cells(De_Tot_Total_GST_Tax.Name).Value)
        P("Total_Tax_Cess", T0.Cells(De_Tot_TotalCess.Name).Value) : P("Total_Tax", T0.Cells(De_Tot_Total_Tax.Name).Value)
        P("Add_Total", T0.Cells(De_Tot_GA_Add.Name).Value) : P("Net_Total", T0.Cells(De_Tot_Gross_Total.Name).Value)
        P("value_details_total_invoice_value_MA", T0.Cells(De_Tot_Gross_Total.Name).Value) : P("value_details_round_off_amount", T0.Cells(De_Tot_Rounded.Name).Value)
        P("Companyid", CompanyID_Module) : P("Financial_Year", Financial_Year_Module) : P("Uniquekey", Key) : P("Clientid", ClientID_Module)
    End Sub

    ''' <summary>
    ''' md_ledger rows: the party account (C.. becomes 201.., V.. 101..) takes the net amount,
    ''' debit when the document goes out, credit when it comes in; the taxable value, each tax
    ''' (to its account from the tax setting), TCS, the charges and the rounding take the other side.
    ''' </summary>
    Private Sub Save_Ledger_Postings(ByVal Key As String)
        Dim LC = Trans_TableColumns("md_ledger")
        Dim PartyDr As Boolean = De_Document_Out_RadioButton.Checked
        Dim Party As String = ""
        If Cust_ID.Text.StartsWith("C") Then Party = "201" & Mid(Cust_ID.Text, 2)
        If Cust_ID.Text.StartsWith("V") Then Party = "101" & Mid(Cust_ID.Text, 2)
        Dim T0 As DataGridViewRow = De_Total_DataGridView4.Rows(0)
        Dim Post = Sub(Acc As String, AccName As String, Amt As Double, Dr As Boolean)
                       If Math.Round(Amt, 2) = 0 Then Exit Sub
                       Dim N As New List(Of String), V As New List(Of Object)
                       Dim Pt = Sub(Nm As String, Vl As Object) Trans_Put(LC, N, V, Nm, Vl)
                       Pt("Dated", De_Dated.Value) : Pt("Transaction_1", Current_Master.Text) : Pt("Transaction_2", App_Document_ComboBox.Text)
                       Pt("No_", Val(De_No.Text)) : Pt("A_No_", PPTrn_TextBox.Text) : Pt("A_Dated", De_Dated.Value)
                       Pt("NCode", Cust_ID.Text) : Pt("Name", De_Name_TB.Text) : Pt("DRCR", If(Dr, "DR", "CR"))
                       Pt("DR_ID", Acc) : Pt("Dr_No", Val(Acc)) : Pt("Dr_No_CP", Val(Acc)) : Pt("DR_Name", AccName)
                       Pt("CN_ID", If(Acc = Party, "0", Party)) : Pt("CN_Name", If(Acc = Party, Current_Master.Text, De_Name_TB.Text)) : Pt("Cr_No", Val(If(Acc = Party, "0", Party))) : Pt("Cr_No_CP", Val(If(Acc = Party, "0", Party)))
                       Pt("Amount_Dr", If(Dr, Amt, 0)) : Pt("Amount_Cr", If(Dr, 0, Amt)) : Pt("Amount", If(Dr, Amt, -Amt))
                       Pt("Narration", Current_Master.Text.Replace("Transaction-", "") & " " & PPTrn_TextBox.Text) : Pt("Tran_Details", PPTrn_TextBox.Text)
                       Pt("Tran_Dated", De_Dated.Value) : Pt("Unique_SalePur", Current_Master.Text)
                       Pt("CompanyID", CompanyID_Module) : Pt("Financial_Year", Financial_Year_Module) : Pt("UniqueKey", Key) : Pt("ClientID", ClientID_Module)
                       Param_Insert("md_ledger", N.ToArray(), V.ToArray())
                   End Sub
        Post(Party, De_Name_TB.Text, Val(CStr(T0.Cells(De_Tot_Gross_Total.Name).Value)), PartyDr)
        Dim SalesAc As String = ""
        If Val(RNo_04.Text) >= 0 And Val(RNo_04.Text) < Total_Main_DG.Rows.Count Then SalesAc = Cs(Total_Main_DG.Rows(CInt(Val(RNo_04.Text))).Cells(TG_AcNo.Name).Value)
        Post(SalesAc, Current_Master.Text.Replace("Transaction-", ""), Val(CStr(T0.Cells(De_Tot_Total_Amount.Name).Value)), Not PartyDr)
        Dim AccOf = Function(Cb As Control, Nm As Control, Def As String) If(Val(Cb.Text) > 100, Cb.Text, "0") & "|" & If(Len(Trim(Nm.Text)) > 0, Nm.Text, Def)
        For Each A In {New With {.K = AccOf(Tax01CB, Tax01ComboBox, "CGST"), .C = De_Tot_Cgst}, New With {.K = AccOf(Tax02CB, Tax02ComboBox, "SGST"), .C = De_Tot_Sgst}, New With {.K = AccOf(Tax03CB, Tax03ComboBox, "IGST"), .C = De_Tot_Igst}, New With {.K = AccOf(Tax04CB, Tax04ComboBox, "CESS"), .C = De_Tot_Cess}, New With {.K = AccOf(Tax05CB, Tax05ComboBox, "State Cess"), .C = De_Tot_ACess},
                New With {.K = AccOf(Tax1CB, Tax1ComboBox, "Tax1"), .C = De_Tot_Tax1}, New With {.K = AccOf(Tax2CB, Tax2ComboBox, "Tax2"), .C = De_Tot_Tax2}, New With {.K = AccOf(Tax3CB, Tax3ComboBox, "Tax3"), .C = De_Tot_Tax3}, New With {.K = AccOf(Tax4CB, Tax4ComboBox, "Tax4"), .C = De_Tot_Tax4}, New With {.K = AccOf(Tax5CB, Tax5ComboBox, "Tax5"), .C = De_Tot_Tax5}, New With {.K = "11750|TCS", .C = De_Tot_TCS}}
            Post(A.K.Split("|"c)(0), A.K.Split("|"c)(1), Val(CStr(T0.Cells(A.C.Name).Value)), Not PartyDr)
        Next
        ' Non-advalorem cess and the charges after tax, each to the account of its totals line.
        For Each L In {RNo_046, RNo_047, RNo_11, RNo_12, RNo_13, RNo_14}
            Dim R As Integer = CInt(Val(L.Text))
            If Len(Trim(L.Text)) = 0 Or R < 0 Or R >= Total_Main_DG.Rows.Count Then Continue For
            Dim Amt As Double = Val(Cs(Total_Main_DG.Rows(R).Cells(TG_TotalAmt.Name).Value))
            If L Is RNo_13 Or L Is RNo_14 Then Amt = -Math.Abs(Amt)
            If (L Is RNo_11 And Not Total_help_CB_11.Checked) Or (L Is RNo_12 And Not Total_help_CB_12.Checked) Or (L Is RNo_13 And Not Total_help_CB_13.Checked) Or (L Is RNo_14 And Not Total_help_CB_14.Checked) Then Continue For
            Post(Cs(Total_Main_DG.Rows(R).Cells(TG_AcNo.Name).Value), Cs(Total_Main_DG.Rows(R).Cells(TG_Name.Name).Value), Math.Abs(Amt), If(Amt > 0, Not PartyDr, PartyDr))
        Next
        Dim Rd As Double = Val(CStr(T0.Cells(De_Tot_Rounded.Name).Value))
        Post("32105", "Rounded", Math.Abs(Rd), If(Rd > 0, Not PartyDr, PartyDr))
    End Sub

    ''' <summary>
    ''' Before a print: a document needs a party and a line. An unsaved or changed document is
    ''' saved first (Way 2). Returns the document number, 0 when it cannot be printed.
    ''' </summary>
    Private Function SAVE_CHECK() As Integer
        If Len(Trim(De_Name_TB.Text)) = 0 Then MsgBox(" Select the " & If(De_RD_Vendor.Checked, "Vendor", "Customer")) : Return 0
        ' The product count is recounted from the lines on screen, never taken from an earlier total.
        If De_Name_TB.Text <> "CANCELLED" Then De_Calculate()
        If Val(CStr(De_Total_DataGridView4.Rows(0).Cells(De_Tot_Products.Name).Value)) = 0 And De_Name_TB.Text <> "CANCELLED" Then MsgBox(" No Item Entered") : Return 0
        PrintView_or_Save(2)
        Return CInt(Val(De_No.Text))
    End Function

    ''' <summary>
    ''' Builds the PDF of the document (Way 1 preview copy with the watermark under Preview,
    ''' Way 2 the print copy under Print) through Print_PDF_Document, into
    ''' Root_Directory\PrintOut_File\Preview or \Print (Root_Directory defaults to the program folder).
    ''' </summary>
    Private Sub PrintPreview_PDF_Execute(ByVal Way As Integer)
        If Len(Root_Directory) = 0 Then Root_Directory = Environment.CurrentDirectory
        If Len(App_PrintOut_FileLocation_DSC) = 0 Then App_PrintOut_FileLocation_DSC = Root_Directory & "\PrintOut_File_DSC"
        Trans_FontSetup()
        PPTrn_TextBox.Text = Trans_DocNumberText()
        PrintOut_File_Location_Tran = If(Way = 1, "\Preview", "\Print")
        ' Print_PDF_Document saves under Root_Directory\PrintOut_File + this part and makes the
        ' month folder under TranLocation, so both name the same folder.
        PrintOut_File_Location_TranLocation = Root_Directory & "\PrintOut_File" & PrintOut_File_Location_Tran
        ' The print reads the document's einv_main values from row 0 of Transaction_Main_DG.
        Dim N As New List(Of String), V As New List(Of Object)
        Trans_MainValues(Trans_UniqueKey(), N, V)
        If Transaction_Main_DG.Rows.Count = 0 Then Transaction_Main_DG.Rows.Add(1)
        For i As Integer = 0 To N.Count - 1
            If Transaction_Main_DG.Columns.Contains(N(i)) Then Transaction_Main_DG.Rows(0).Cells(N(i)).Value = If(TypeOf V(i) Is Date, CDate(V(i)).ToString("dd/MM/yyyy"), V(i))
        Next
        PrintPageNo = 0 : PrintMaxPage = 1 : AutoSlNo = 0
        PrintTotalRow = De_Item_Main_Generator_DG.Rows.Count - 2
        Print_PDF_Document(Way)
    End Sub

    ''' <summary>The e-invoice / e-way bill helper program reads the saved document, so save it first.</summary>
    Private Sub Save_For_E_Invoice_Or_DC()
        Fill_GST_Irn_Details()
        PrintView_or_Save(2)
    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        If SAVE_CHECK() = 0 Then Exit Sub
        ' As the stock journal save: a document that moves stock has ALLView's worker recount dm_itemtable.Stock.
        If De_StockValidated_Yes_RadioButton.Checked And Not ALLView.PubBackgroundWorker1.IsBusy Then ALLView.PubBackgroundWorker1.RunWorkerAsync()
        MsgBox(Current_Master.Text.Replace("Transaction-", "") & " " & PPTrn_TextBox.Text & " Saved")
        ' "Save & Generate E-Invoice" (EinvoiceforCheckBox, copied to EInv_CheckMain for each new document) generates on Save.
        If EInv_CheckMain.Checked Then GST_Invoice_Generate()
        If De_Auto_NextNo_Save_CB.Checked Then NewButtonExecute(1) : De_Calculate()
    End Sub

    Private Sub PrintPreviewButton_Click(sender As Object, e As EventArgs) Handles PrintPreviewButton.Click
        PrintView_or_Save(1)
    End Sub

    Private Sub PrintButton_Click(sender As Object, e As EventArgs) Handles PrintButton.Click
        If SAVE_CHECK() <> 0 Then PrintPreview_PDF_Execute(2)
        ' The print saved the document first: recount as its Save does, once the print is written.
        If De_StockValidated_Yes_RadioButton.Checked And Not ALLView.PubBackgroundWorker1.IsBusy Then ALLView.PubBackgroundWorker1.RunWorkerAsync()
    End Sub

    ' ---- document number: reopen, next, previous ----
    Private Sub De_No_Leave(sender As Object, e As EventArgs) Handles De_No.Leave
        If Val(De_No.Text) > 0 And Val(De_No.Text) < Val(NewNoGet(Current_Master.Text, 1)) And Val(De_No.Text) <> Val(NewNoLB.Text) Then
            NewNoLB.Text = De_No.Text
            De_No_Leave_ExecuteMa()
        End If
    End Sub

    Private Sub De_No_TextChanged(sender As Object, e As EventArgs) Handles De_No.TextChanged
        PPTrn_TextBox.Text = Trans_DocNumberText()
    End Sub

    ''' <summary>Numbers below the next free one are loaded; stepping past the last starts a new one.</summary>
    Private Sub Trans_StepNo(ByVal Delta As Integer)
        Dim NextFree As Integer = CInt(Val(NewNoGet(Current_Master.Text, 1)))
        Dim No As Integer = CInt(Val(De_No.Text)) + Delta
        If No > 0 And No < NextFree Then
            De_No.Text = CStr(No) : NewNoLB.Text = De_No.Text
            De_No_Leave_ExecuteMa()
        Else
            NewButtonExecute(1) : De_Calculate()
        End If
    End Sub

    Private Sub TranNo_Next_Btn_Click(sender As Object, e As EventArgs) Handles TranNo_Next_Btn.Click
        Trans_StepNo(1)
    End Sub

    Private Sub TranNo_Previous_Btn_Click(sender As Object, e As EventArgs) Handles TranNo_Previous_Btn.Click
        Trans_StepNo(-1)
    End Sub

    ''' <summary>
    ''' Pending list (Ctrl+O): saved documents of the chosen kinds (PO, vendor PO, SO/out DC,
    ''' in DC) of the last months, with each item's quantity, from einv_main / einv_items.
    ''' </summary>
    Private Sub Open_PendingList()
        PL_DG.Rows.Clear()
        Dim Months As Integer = CInt(Val(PLS_MonthBefore_CoBx.Text))
        If Months <= 0 Then Months = 4
        Dim Sql As String = "SELECT m.CV_Code, m.CV_Name, m.PO_No, m.PO_Date, m.SO_No, m.SO_Date, m.VPO_No, m.VPO_Date, m.DC_No, m.DC_Date, m.INDC_No, m.INDC_Date, i.ItemCode, i.ItemName, i.ItemName02, i.ItemName03, m.Transaction_1, m.Common_NoS, i.Price, i.Quantity " &
            "FROM einv_main m JOIN einv_items i ON i.UniqueKey = m.Uniquekey WHERE m.Clientid=@p0 AND m.Companyid=@p1 AND m.Dated >= @p2 AND m.Name <> 'CANCELLED'"
        Dim Kinds As New List(Of String)
        If PL_POC_Cbx.Checked Then Kinds.Add("m.PO_No <> ''")
        If PL_POV_Cbx.Checked Then Kinds.Add("m.VPO_No <> ''")
        If PL_OutDC_Cbx.Checked Or PL_SOutDC_Cbx.Checked Then Kinds.Add("m.DC_No <> '' OR m.SO_No <> ''")
        If PL_InDC_Cbx.Checked Then Kinds.Add("m.INDC_No <> ''")
        If Kinds.Count > 0 Then Sql &= " AND (" & String.Join(" OR ", Kinds) & ")"
        If Len(Trim(Cust_ID.Text)) > 0 Then Sql &= " AND m.CV_Code=@p3"
        Dim FromDt As Date = Today.AddMonths(-Months)
        If PL_From_Date_DTP.Value.Date < Today Then FromDt = PL_From_Date_DTP.Value.Date
        For Each R As DataRow In Param_Table(Sql & " ORDER BY m.Dated", ClientID_Module, CompanyID_Module, FromDt, Trim(Cust_ID.Text)).Rows
            Dim Q As Double = Val(Cs(R("Quantity")))
            Dim Out As Boolean = CStr(R("Transaction_1")) = Current_Master.Text
            PL_DG.Rows.Add(Cs(R("CV_Code")), Cs(R("CV_Name")), Cs(R("PO_No")), Cs(R("PO_Date")), Cs(R("SO_No")), Cs(R("SO_Date")), Cs(R("VPO_No")), Cs(R("VPO_Date")), Cs(R("DC_No")), Cs(R("DC_Date")), Cs(R("INDC_No")), Cs(R("INDC_Date")), Cs(R("ItemCode")), Cs(R("ItemName")), Cs(R("ItemName02")), Cs(R("ItemName03")), Cs(R("Transaction_1")), Cs(R("Common_NoS")), Cs(R("Price")), If(Out, 0, Q), If(Out, Q, 0), If(Out, -Q, Q), False)
        Next
    End Sub

    Private Sub Show_PL_Btn_Click(sender As Object, e As EventArgs) Handles Show_PL_Btn.Click
        Open_PendingList()
    End Sub

    ''' <summary>Ticked pending lines are moved into the item grid, with their balance quantity.</summary>
    Private Sub Move_PL_Btn_Click(sender As Object, e As EventArgs) Handles Move_PL_Btn.Click
        Dim DG As DataGridView = De_Item_Main_Generator_DG
        For Each R As DataGridViewRow In PL_DG.Rows
            If R.IsNewRow OrElse CBool(If(R.Cells(PLD_Cbx.Name).Value, False)) = False Then Continue For
            Dim Code As String = Cs(R.Cells(PLD_ItemCode.Name).Value)
            Dim P As Integer = -1
            For J As Integer = 0 To De_ProductDataGridView.Rows.Count - 1
                If CustCell(De_ProductDataGridView, J, "ItemCode") = Code Then P = J : Exit For
            Next
            GRow = DG.Rows.Count - 1
            If P >= 0 Then ProductSelection_Execute(P) Else GRow = DG.Rows.Add(1) : ItemSet(GRow, "ItemCode", Code) : ItemSet(GRow, "ItemName", R.Cells(PLD_ItemName01.Name).Value)
            ItemSet(GRow, "Quantity", Math.Abs(Val(Cs(R.Cells(PLD_BalQty.Name).Value))))
            ItemSet(GRow, "Price", Val(Cs(R.Cells(PLD_Price.Name).Value)))
            ItemSet(GRow, "PO_No", R.Cells(PLD_PONo.Name).Value) : ItemSet(GRow, "DC_No", R.Cells(PLD_OutDCNo.Name).Value) : ItemSet(GRow, "Common_NoS", R.Cells(PLD_Common_NoS.Name).Value)
        Next
        De_Calculate()
        Other_Reference_GBx.Visible = False
    End Sub

    Private Sub Close_PL_Btn_Click(sender As Object, e As EventArgs) Handles Close_PL_Btn.Click
        Other_Reference_GBx.Visible = False
    End Sub

    ''' <summary>
    ''' Keeps the intra/inter-state mark, the number text and, when the shared change counter has
    ''' moved (a stock recount, a product save), the product list current while the form is open.
    ''' </summary>
    Private Sub ChangeTimer1_Tick(sender As Object, e As EventArgs) Handles ChangeTimer1.Tick
        Trans_IsInterState()
        If Val(De_No.Text) > 0 And PPTrn_TextBox.Text = "" Then PPTrn_TextBox.Text = Trans_DocNumberText()
        If ProductData_Change_Transaction <> ProductData_Change_Module Then
            LoadMainItemData()
            ProductData_Change_Transaction = ProductData_Change_Module
        End If
    End Sub

    ''' <summary>A drilled-down document (opened from the books) shows its number until the form closes.</summary>
    Private Sub Drill_Timer_Tick(sender As Object, e As EventArgs) Handles Drill_Timer.Tick
        Drill_Timer.Enabled = False
        If Trans_DrillNo_Module <> 0 And Val(De_No.Text) <> Trans_DrillNo_Module Then
            De_No.Text = CStr(Trans_DrillNo_Module)
            De_No_Leave_ExecuteMa()
        End If
    End Sub

End Class
