' Loads one saved transaction back into the invoice form and clears the ledger rows posted for the
' current document. Fill_Transactin_Main reads header fields from row 0 of Transaction_Main_Get_DG
' into the customer, shipping, transaction, export and payment controls. It then copies the
' additional charges into Total_Main_DG, the reference values into De_Main_DataGridView and every
' item row of Transaction_Item_Get_DG into De_Item_Main_Generator_DG, so both source grids must be
' filled before it is called. Save_All_Ledger_Remove_If_Available builds the same composite key
' used for md_ledger rows and deletes the rows that match it.
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports MySql.Data.MySqlClient

Imports QRCoder
Imports PdfSharp
Imports System.Drawing.Drawing2D
Imports Newtonsoft.Json

Partial Public Class eInvoice
    Inherits System.Windows.Forms.Form

    Private Sub Fill_Transactin_Main()
        Dim Ro As Integer = 0
        Dim I As Integer = 0
        Dim J As Integer = 0

        ' Each field is copied only when the cell is not DBNull, so a null column leaves whatever
        ' the control already held; a column name missing from the grid makes the indexer throw
        ' rather than skip.
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("Dated").Value) = False Then
            De_Dated.Value = CDate(Transaction_Main_Get_DG.Rows(Ro).Cells("Dated").Value)
        End If

        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("No_").Value) = False Then
            De_No.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("No_").Value)
        End If

        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_Code").Value) = False Then
            Cust_ID.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_Code").Value)
        End If

        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_gstin").Value) = False Then
            J_GSTNo.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_gstin").Value)
        End If

        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_Name").Value) = False Then
            De_Name_TB.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_Name").Value)
        End If

        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_state_code").Value) = False Then
            State_Code.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_state_code").Value)
        End If

        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_state_Name").Value) = False Then
            StateTB.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_state_Name").Value)
        End If

        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_pincode").Value) = False Then
            ZipTB.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_pincode").Value)
        End If

        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_location").Value) = False Then
            CityTB.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_location").Value)
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_phone_number").Value) = False Then
            J_MobileNo.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_phone_number").Value)
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_email").Value) = False Then
            J_Mail_ID.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_email").Value)
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_Country").Value) = False Then
            CountryTB.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_Country").Value)
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_address_200").Value) = False Then
            J_Address.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("CV_address_200").Value)
        End If
        '''''''complete customer detailss
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_VCode").Value) = False Then
            Ship_Cust_ID.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_VCode").Value)
        End If

        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_gstin").Value) = False Then
            De_Ship_GSTNo_TB.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_gstin").Value)
        End If

        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_trade_name").Value) = False Then
            De_Ship_Name_TB.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_trade_name").Value)
        End If

        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_state_Name").Value) = False Then
            De_Ship_State_CBx.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_state_Name").Value)
        End If

        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_state_code").Value) = False Then
            De_Ship_StateCode_Cbx.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_state_code").Value)
        End If

        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_pincode").Value) = False Then
            De_Ship_Zip_TB.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_pincode").Value)
        End If

        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_location").Value) = False Then
            De_Ship_City_Cbx.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_location").Value)
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_MobileNo").Value) = False Then
            De_Ship_MobileNo_TB.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_MobileNo").Value)
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_eMailid").Value) = False Then
            De_Ship_Mail_TB.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_eMailid").Value)
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_Country").Value) = False Then
            De_Ship_Country_Cbx.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_Country").Value)
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_address_200").Value) = False Then
            De_Ship_Address.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("ship_address_200").Value)
        End If
        '''''transction master

        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("document_document_type").Value) = False Then
            DocumentType_CB.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("document_document_type").Value)
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("transction_supply_type").Value) = False Then
            Trn_SupplyType_Cbx.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("transction_supply_type").Value)
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("transction_Igst_on_intra").Value) = False Then
            Td_Igst_on_intra.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("transction_Igst_on_intra").Value)
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("transction_ecommerce_gstin").Value) = False Then
            Td_ecommerce_gstin.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("transction_ecommerce_gstin").Value)
        End If
        '''''export details
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("exp_ship_bill_number").Value) = False Then
            ED_ship_bill_number.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("exp_ship_bill_number").Value)
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("exp_ship_bill_date").Value) = False Then
            ED_ship_bill_date.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("exp_ship_bill_date").Value)
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("exp_port_code").Value) = False Then
            ED_port_code.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("exp_port_code").Value)
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("exp_refund_claim").Value) = False Then
            Ed_refund_claim.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("exp_refund_claim").Value)
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("exp_foreign_currency").Value) = False Then
            ED_foreign_currency.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("exp_foreign_currency").Value)
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("exp_country_code").Value) = False Then
            ED_country_code.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("exp_country_code").Value)
        End If

        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("exp_export_duty").Value) = False Then
            ' Val keeps the leading numeric part and CStr turns it back into text, so a stored
            ' "12.50" shows as "12.5" and non-numeric text shows as "0".
            ED_export_duty.Text = CStr(Val(Transaction_Main_Get_DG.Rows(Ro).Cells("exp_export_duty").Value))
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("exp_Currency_Symble").Value) = False Then
            CurrencySymbol_CB.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("exp_Currency_Symble").Value)
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("exp_Exchange_Value").Value) = False Then
            ' The same Val round trip as the export duty, so the exchange value always lands in
            ' the box as plain numeric text.
            ExchangeValue_TB.Text = CStr(Val(Transaction_Main_Get_DG.Rows(Ro).Cells("exp_Exchange_Value").Value))
        End If

        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("print_method").Value) = False Then
            Method_Cbx.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("print_method").Value)
        End If

        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("credit_cash_bank").Value) = False Then
            Payment_Type_Cbx.Text = CStr(Transaction_Main_Get_DG.Rows(Ro).Cells("credit_cash_bank").Value)
        End If

        ' The two TCS cells are blanked before the checks below, so a null TCS in this transaction
        ' leaves them empty instead of keeping the figures from the previously shown invoice; the
        ' other header fields get no such reset.
        De_Total_DataGridView4.Rows(0).Cells(De_Tot_TCS_Percent.Name).Value = ""
        De_Total_DataGridView4.Rows(0).Cells(De_Tot_TCS.Name).Value = ""
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("TCS_Per").Value) = False Then
            De_Total_DataGridView4.Rows(0).Cells(De_Tot_TCS_Percent.Name).Value = Transaction_Main_Get_DG.Rows(Ro).Cells("TCS_Per").Value
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("TCS_Amt").Value) = False Then
            De_Total_DataGridView4.Rows(0).Cells(De_Tot_TCS.Name).Value = Transaction_Main_Get_DG.Rows(Ro).Cells("TCS_Amt").Value
        End If


        ''' insert additional 
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("Add1").Value) = False Then
            ' RNo_11 to RNo_14 hold, as text, the row index in Total_Main_DG for each additional
            ' charge. For example, RNo_11 = "3" and Add1 = "150" put 150 into TotalAmt of row 3;
            ' empty text gives Val 0 and so writes row 0.
            I = CInt(Val(RNo_11.Text))
            Total_Main_DG.Rows(I).Cells(TG_TotalAmt.Name).Value = Val(Transaction_Main_Get_DG.Rows(Ro).Cells("Add1").Value)
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("Add2").Value) = False Then
            I = CInt(Val(RNo_12.Text))
            Total_Main_DG.Rows(I).Cells(TG_TotalAmt.Name).Value = Val(Transaction_Main_Get_DG.Rows(Ro).Cells("Add2").Value)
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("Add3").Value) = False Then
            I = CInt(Val(RNo_13.Text))
            Total_Main_DG.Rows(I).Cells(TG_TotalAmt.Name).Value = Val(Transaction_Main_Get_DG.Rows(Ro).Cells("Add3").Value)
        End If
        If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells("Add4").Value) = False Then
            I = CInt(Val(RNo_14.Text))
            Total_Main_DG.Rows(I).Cells(TG_TotalAmt.Name).Value = Val(Transaction_Main_Get_DG.Rows(Ro).Cells("Add4").Value)
        End If


        ' Runs after the print method, payment type and totals are set, so it works on the loaded
        ' values rather than the form defaults.
        Call MethodChangeMa()

        '''''' Filling Refernce Value
        Dim SSQL As String = ""
        Dim ColName As String = ""


        ' The customer list box is hidden before the reference rows are refilled and end-edited
        ' below.
        CustListGroupBox2.Visible = False
        ' Each visible reference row names its source column in its DeF_DbName cell. The stored
        ' value goes into DeF_Value and the row's end-edit handler runs with mode 3, so the
        ' follow-up logic a user edit would trigger also runs on load; hidden rows are skipped.
        For I = 0 To De_Main_DataGridView.RowCount - 1
            If De_Main_DataGridView.Rows(I).Visible = True Then
                ColName = CStr(De_Main_DataGridView.Rows(I).Cells(DeF_DbName.Name).Value)
                ' ColName must be an existing column of the header grid, or the indexer throws; a
                ' null value leaves the reference cell as it was and skips the end-edit call.
                If IsDBNull(Transaction_Main_Get_DG.Rows(Ro).Cells(ColName).Value) = False Then
                    De_Main_DataGridView.Rows(I).Cells(DeF_Value.Name).Value = Transaction_Main_Get_DG.Rows(Ro).Cells(ColName).Value
                    Call De_Main_DatagridView_EndEdit(3, I)
                End If
            End If
        Next


        '''''' Filling Item
        De_Item_Main_Generator_DG.Rows.Clear()

        Dim ColumnName As String = ""

        ' The loop stops one short of RowCount, leaving out the last row of the source grid, the
        ' blank new-entry row a grid shows when users may add rows; an empty source grid gives no
        ' passes.
        For Ro = 0 To Transaction_Item_Get_DG.RowCount - 2
            De_Item_Main_Generator_DG.Rows.Add(1)
            ' Columns are matched by name, so every column of the item source grid must also exist
            ' in the item target grid; null cells are left blank in the new row.
            For J = 0 To Transaction_Item_Get_DG.ColumnCount - 1
                If IsDBNull(Transaction_Item_Get_DG.Rows(Ro).Cells(J).Value) = False Then
                    ColumnName = Transaction_Item_Get_DG.Columns.Item(J).Name
                    De_Item_Main_Generator_DG.Rows(Ro).Cells(ColumnName).Value = Transaction_Item_Get_DG.Rows(Ro).Cells(J).Value
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' Removes every md_ledger row posted for the document now on screen, so that saving again does
    ''' not leave the earlier postings next to the new ones.
    ''' </summary>
    Private Sub Save_All_Ledger_Remove_If_Available()
        ' The key joins financial year, client, company, the current master and the document
        ' number with "|-|". Val normalizes the number, so a De_No of "0012" gives a key ending in
        ' "|-|12", and blank text gives "|-|0".
        Dim Uqkey = Financial_Year_Module & "|-|" & ClientID_Module & "|-|" & CompanyID_Module & "|-|" & Current_Master.Text & "|-|" & Val(De_No.Text)
        Dim Main_Table_Name = "md_ledger"
        Dim SSQL = ""
        Dim DataBaseName As String = DataBaseName_Module
        Dim Where_Con As String
        ' Backslashes and single quotes are doubled so the key can sit inside a MySQL
        ' single-quoted string literal; a key with neither character passes through unchanged.
        Where_Con = " Where Uniquekey='" & Uqkey.Replace("\", "\\").Replace("'", "''") & "'"
        ' A DELETE that matches no rows succeeds without error, so the method can run before every
        ' save, whether or not ledger rows exist yet.
        QueryShowErrorMsg(DataBaseName, "Delete  from  " & Main_Table_Name & Where_Con)
    End Sub


End Class
