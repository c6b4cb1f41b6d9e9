Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports RalmeLix
Imports Xunit

''' <summary>
''' Transactions in eInvoice, opened as Form1's Transaction menu opens them
''' (MenuStripCall_Transaction_Main), against a database of these tests' own.
''' The parties and products of TestSupport.Start_Document_Database: company state 33, customer
''' C1 in state 33 (CGST + SGST), C2 in state 29 (IGST); both items have HSN 8471 at 18 %.
''' </summary>
Public Class EInvoiceTests
    Implements IDisposable

    Private Const Db As String = "einv_tests"
    Private Shared Prepared As Boolean = False
    Private ReadOnly Closer As Timer = Message_Closer()

    Public Sub New()
        If Prepared Then Exit Sub
        Start_Document_Database(Db)
        Prepared = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
            If TypeOf F Is eInvoice Then F.Close()
        Next
        Closer.Stop()
    End Sub

    Private Shared Function Open(ByVal Title As String) As eInvoice
        MenuStripCall_Transaction_Main(Title)
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of eInvoice)().Last()
    End Function

    Private Shared Function Total(ByVal F As eInvoice, ByVal Col As DataGridViewColumn) As Double
        Return Val(F.De_Total_DataGridView4.Rows(0).Cells(Col.Name).Value & "")
    End Function

    <Fact>
    Public Sub Sales_with_two_lines_is_saved_to_main_items_and_ledger()
        ' A fresh install's Sales Invoice posts to the ledger (its seeded Transaction row).
        Dim F = Open("Sales Invoice")
        Dim No As Integer = CInt(Val(F.De_No.Text))
        Fill(F, "Anna Traders", 0, 2, 100.2, 1, 1, 50)
        F.SaveButton.PerformClick()
        Dim Key As String = Financial_Year_Module & "|-|10|-|1|-|Transaction-Sales Invoice|-|" & No
        ' 2 x 100.20 + 50 = 250.40, CGST and SGST 22.54 each: 295.48, rounded to 295.
        Assert.Equal(295.0, Scalar(Db, "SELECT Net_Total FROM einv_main WHERE Uniquekey='" & Key & "'"))
        Assert.Equal(1.0, Scalar(Db, "SELECT COUNT(*) FROM einv_main WHERE CV_Name='Anna Traders' AND CV_Code='C1' AND Uniquekey='" & Key & "'"))
        Assert.Equal(2.0, Scalar(Db, "SELECT COUNT(*) FROM einv_items WHERE UniqueKey='" & Key & "'"))
        Assert.Equal(22.54, Scalar(Db, "SELECT SUM(Cgst_Amount) FROM einv_items WHERE UniqueKey='" & Key & "'"))
        ' The customer's account (C1 -> 2011) is debited the rounded total; debits equal credits.
        Assert.Equal(295.0, Scalar(Db, "SELECT Amount_Dr FROM md_ledger WHERE Dr_No_CP=2011 AND UniqueKey='" & Key & "'"))
        Assert.Equal(Math.Round(Scalar(Db, "SELECT SUM(Amount_Dr) FROM md_ledger WHERE UniqueKey='" & Key & "'"), 2), Math.Round(Scalar(Db, "SELECT SUM(Amount_Cr) FROM md_ledger WHERE UniqueKey='" & Key & "'"), 2))
        ' The taxable value and the taxes go to the seeded Sales A/c and CGST / SGST heads, none to account 0.
        Assert.Equal(250.4, Scalar(Db, "SELECT Amount_Cr FROM md_ledger WHERE Dr_No_CP=41101 AND UniqueKey='" & Key & "'"))
        Assert.Equal(45.08, Scalar(Db, "SELECT SUM(Amount_Cr) FROM md_ledger WHERE Dr_No_CP IN (11708, 11709) AND UniqueKey='" & Key & "'"))
        Assert.Equal(0.0, Scalar(Db, "SELECT COUNT(*) FROM md_ledger WHERE IFNULL(Dr_No_CP, 0)=0 AND UniqueKey='" & Key & "'"))
        Assert.Equal(CDbl(No + 1), CDbl(F.NewNoGet("Transaction-Sales Invoice", 1)))
        ' The balance sheet, as Form1's menu opens it, agrees.
        Global.RalmeLix.My.MyProject.Forms.Form1.TBPLBSToolStripMenuItem.PerformClick()
        Dim BS = Application.OpenForms.OfType(Of Book_Accounts)().Last().FA_BS_DataGridView
        Dim T As DataGridViewRow = BS.Rows.Cast(Of DataGridViewRow).Last(Function(R) "Total".Equals(R.Cells(0).Value))
        Assert.Equal(T.Cells(3).Value, T.Cells(7).Value)
        Application.OpenForms.OfType(Of Book_Accounts)().Last().Close()
    End Sub

    <Fact>
    Public Sub Sales_fills_the_report_tax_columns_and_takes_its_quantity_off_stock()
        Dim F = Open("Sales")
        F.De_StockValidated_Yes_RadioButton.Checked = True
        Dim No As Integer = CInt(Val(F.De_No.Text))
        ' The stock report's and RefreshCompleteStock's sum for the item.
        Dim StockSql As String = "SELECT IFNULL(SUM(Stock), 0) FROM einv_items WHERE ItemCode='IT001'"
        Dim Before As Double = Scalar(Db, StockSql)
        Fill(F, "Anna Traders", 0, 3, 100)
        F.SaveButton.PerformClick()
        Dim Key As String = Financial_Year_Module & "|-|10|-|1|-|Transaction-Sales|-|" & No
        ' 300 at 18 % intra-state: CGST 27 (Tax1), SGST 27 (Tax2), no IGST (Tax3).
        Assert.Equal(27.0, Scalar(Db, "SELECT Tax1 FROM einv_main WHERE Uniquekey='" & Key & "'"))
        Assert.Equal(27.0, Scalar(Db, "SELECT Tax2 FROM einv_main WHERE Uniquekey='" & Key & "'"))
        Assert.Equal(0.0, Scalar(Db, "SELECT Tax3 FROM einv_main WHERE Uniquekey='" & Key & "'"))
        Assert.Equal(-3.0, Scalar(Db, "SELECT Stock FROM einv_items WHERE UniqueKey='" & Key & "'"))
        Assert.Equal(Before - 3, Scalar(Db, StockSql))
    End Sub

    <Fact>
    Public Sub Saved_number_reopens_with_its_lines_and_totals()
        Dim F = Open("Sales")
        Dim No As Integer = CInt(Val(F.De_No.Text))
        Fill(F, "Anna Traders", 1, 3, 10)
        F.SaveButton.PerformClick()
        F.NewButton.PerformClick()
        Assert.Equal(0.0, Total(F, F.De_Tot_Gross_Total))
        F.De_No.Text = CStr(No)
        Run(F, "De_No_Leave", F.De_No, EventArgs.Empty)
        Assert.Equal("Anna Traders", F.De_Name_TB.Text)
        Assert.Equal("IT002", F.De_Item_Main_Generator_DG.Rows(0).Cells("ItemCode").Value & "")
        Assert.Equal(35.0, Total(F, F.De_Tot_Gross_Total))
    End Sub

    <Fact>
    Public Sub Cancelled_document_keeps_its_number_with_no_lines_and_its_stock_comes_back()
        ' A first sale gives the item an entry, so the recount after the cancel has a sum to set.
        Dim F = Open("Sales Invoice")
        Fill(F, "Anna Traders", 0, 1, 100)
        F.SaveButton.PerformClick()
        Wait_Stock_Worker()
        Dim Before As Double = Scalar(Db, "SELECT Stock FROM dm_itemtable WHERE ItemCode='IT001'")
        F.Close()
        F = Open("Sales Invoice")
        Dim No As Integer = CInt(Val(F.De_No.Text))
        Fill(F, "Anna Traders", 0, 3, 100)
        F.SaveButton.PerformClick()
        Wait_Stock_Worker()
        ' The window kept open shows the recounted stock in its product list after its timer's tick.
        Run(F, "ChangeTimer1_Tick", F.ChangeTimer1, EventArgs.Empty)
        Assert.Equal(Before - 3, Val(F.De_ProductDataGridView.Rows(0).Cells("Stock").Value & ""))
        Assert.True(F.De_ProductDataGridView.Columns("Stock").Visible)
        Dim Key As String = Financial_Year_Module & "|-|10|-|1|-|Transaction-Sales Invoice|-|" & No
        AnswerYes = True
        Try
            F.Inv_Cancel_Btn.PerformClick()
        Finally
            AnswerYes = False
        End Try
        Wait_Stock_Worker()
        Assert.Equal(1.0, Scalar(Db, "SELECT COUNT(*) FROM einv_main WHERE CV_Name='CANCELLED' AND Net_Total=0 AND Uniquekey='" & Key & "'"))
        Assert.Equal(0.0, Scalar(Db, "SELECT COUNT(*) FROM einv_items WHERE UniqueKey='" & Key & "'"))
        Assert.Equal(CStr(No), F.De_No.Text)
        Assert.Equal(Before, Scalar(Db, "SELECT Stock FROM dm_itemtable WHERE ItemCode='IT001'"))
    End Sub

    <Fact>
    Public Sub Inter_state_customer_pays_IGST_and_intra_state_CGST_SGST()
        Dim F = Open("Sales")
        Fill(F, "Bala Stores", 0, 1, 1000)
        Assert.Equal("Inter State Code", F.InterStateorLocal_TB.Text)
        Assert.Equal(180.0, Total(F, F.De_Tot_Igst))
        Assert.Equal(0.0, Total(F, F.De_Tot_Cgst))
        F.De_Name_TB.Text = "Anna Traders"
        ' The party list's title names the row moved to.
        Assert.EndsWith("C1 Anna Traders", F.CustListGroupBox2.Text)
        Run(F, "De_Name_TB_KeyDown", F.De_Name_TB, New KeyEventArgs(Keys.Enter))
        Assert.Equal(90.0, Total(F, F.De_Tot_Cgst))
        Assert.Equal(90.0, Total(F, F.De_Tot_Sgst))
        Assert.Equal(0.0, Total(F, F.De_Tot_Igst))
        Assert.Equal(1180.0, Total(F, F.De_Tot_Gross_Total))
    End Sub

    <Fact>
    Public Sub Print_preview_writes_the_pdf()
        Dim F = Open("Sales")
        Fill(F, "Anna Traders", 0, 1, 400)
        F.PrintPreviewButton.PerformClick()
        Assert.True(IO.File.Exists(F.FileName_LB.Text.Replace("\", IO.Path.DirectorySeparatorChar)), F.FileName_LB.Text)
        Assert.StartsWith("%PDF", IO.File.ReadAllText(F.FileName_LB.Text.Replace("\", IO.Path.DirectorySeparatorChar)).Substring(0, 4))
    End Sub

    <Fact>
    Public Sub Each_printed_page_shows_its_own_page_number()
        Dim F = Open("Sales")
        Fill(F, "Anna Traders", 0, 1, 400, 1, 1, 50)
        ' A cutoff just below the first item row puts each line on a page of its own.
        F.De_Corp_PageCutoffRow.Text = "270"
        Dim Pdf = Print_With_Row(F, "Print_PageNo", "Page_No_", "DATA", "/")
        Assert.True(Pdf.PageCount >= 2)
        For P As Integer = 0 To Pdf.PageCount - 1
            ' "Page No 2/..." on the second page.
            Assert.Contains("(" & (P + 1) & "/", Page_Text(Pdf, P))
        Next
    End Sub

    ''' <summary>Adds one print-layout row (at 20,900, Verdana 10) and prints the document to its PDF.</summary>
    Private Shared Function Print_With_Row(F As eInvoice, Type As String, TextName As String, Data As String, PostFix As String) As PdfSharp.Pdf.PdfDocument
        Dim R As Integer = F.De_PrintSetup_Main_DataGridView1.Rows.Add()
        With F.De_PrintSetup_Main_DataGridView1.Rows(R)
            .Cells(F.De_Print_M_DG_Type.Name).Value = Type : .Cells(F.De_Print_M_DG_TextName.Name).Value = TextName : .Cells(F.De_Print_M_DG_PostFix.Name).Value = PostFix
            .Cells(F.De_Print_M_DG_All_Page_LastPage.Name).Value = "All Pages" : .Cells(F.De_Print_M_DG_RsW_Data.Name).Value = Data
            .Cells(F.De_Print_M_DG_X.Name).Value = 20 : .Cells(F.De_Print_M_DG_Y.Name).Value = 900 : .Cells(F.De_Print_M_DG_Width.Name).Value = 200 : .Cells(F.De_Print_M_DG_Height.Name).Value = 20
            .Cells(F.De_Print_M_DG_FontSize.Name).Value = 10 : .Cells(F.De_Print_M_DG_Font.Name).Value = "Verdana" : .Cells(F.De_Print_M_DG_FontStyle.Name).Value = "Regular"
            .Cells(F.De_Print_M_DG_FontColor.Name).Value = "#000000" : .Cells(F.De_Print_M_DG_BG_Color.Name).Value = "#FFFFFF" : .Cells(F.De_Print_M_DG_Alignment.Name).Value = "Near"
            .Cells(F.De_Print_M_DG_RowAdj.Name).Value = 0 : .Cells(F.De_Print_M_DG_Method.Name).Value = "ALL"
        End With
        F.PrintPreviewButton.PerformClick()
        Dim Pdf = PdfSharp.Pdf.IO.PdfReader.Open(F.FileName_LB.Text.Replace("\", IO.Path.DirectorySeparatorChar), PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import)
        Return Pdf
    End Function

    Private Shared Function Page_Text(Pdf As PdfSharp.Pdf.PdfDocument, P As Integer) As String
        Dim Content = Pdf.Pages(P).Contents.Elements
        Return String.Concat(Enumerable.Range(0, Content.Count).Select(Function(I) Text.Encoding.ASCII.GetString(Content.GetDictionary(I).Stream.UnfilteredValue)))
    End Function

    <Fact>
    Public Sub Document_date_prints_in_its_day_first_pattern()
        ' The tests run in the invariant culture, which puts the month first.
        Dim F = Open("Sales")
        Fill(F, "Anna Traders", 0, 1, 400)
        F.De_Dated.Value = New Date(Today.Year, Today.Month, 25)
        Dim Pdf = Print_With_Row(F, "Doc_Details", "Dated", "dd-MM-yyyy", Nothing)
        Assert.Contains("(" & F.De_Dated.Value.ToString("dd-MM-yyyy") & ")", Page_Text(Pdf, 0))
    End Sub

    <Fact>
    Public Sub Other_main_setting_saved_shows_on_the_next_window()
        Dim F = Open("Purchase")
        F.De_Prn_Duplicate.Checked = True
        F.Gross_With_Decimal_Cbx.Checked = True
        Run(F, "Save_Button_OtherMainSetting_Click", F.Save_Button_OtherMainSetting, EventArgs.Empty)
        F.Close()
        Dim G = Open("Purchase")
        Assert.True(G.De_Prn_Duplicate.Checked)
        Assert.True(G.Gross_With_Decimal_Cbx.Checked)
    End Sub

    <Fact>
    Public Sub Rounding_goes_to_the_nearest_rupee_unless_decimals_are_kept()
        Dim F = Open("Sales")
        Fill(F, "Anna Traders", 0, 1, 84.7)
        ' 84.70 + 7.62 + 7.62 GST = 99.94
        Assert.Equal(100.0, Total(F, F.De_Tot_Gross_Total))
        Assert.Equal(0.06, Total(F, F.De_Tot_Rounded))
        F.Gross_With_Decimal_Cbx.Checked = True
        Run(F, "De_Calculate")
        Assert.Equal(99.94, Total(F, F.De_Tot_Gross_Total))
    End Sub

    <Fact>
    Public Sub Digital_signature_writes_the_signed_pdf()
        Dim F = Open("Sales")
        Fill(F, "Anna Traders", 0, 1, 400)
        F.SaveButton.PerformClick()
        F.DSC_Main_Cbx.Text = "Test Token" : F.DSCID_RTB.Text = "Test Token"
        F.TCL_RTB.Text = "TCL-0123456789" : F.Authtoken_RTB.Text = "AUTH-0123456789" : F.SignXY_TB.Text = "[100:200]"
        ' As a token picked from the DSC settings does (Get_Other_Data): the button follows the token.
        F.Check_print_file_dsc_exist()
        F.De_OP_1_CheckBox.Checked = True
        AnswerYes = True
        Try
            Run(F, "DSC_Button_Click", F.DSC_Button, EventArgs.Empty)
            Application.DoEvents()
        Finally
            AnswerYes = False
        End Try
        Dim Signed As String = F.FileName_Signed.Text.Replace("\", IO.Path.DirectorySeparatorChar)
        Assert.True(IO.File.Exists(Signed), Signed & " " & Global.RalmeLix.My.MyProject.Forms.DSC_Create.Status_LB.Text)
        Assert.Contains("DSC Test Token", IO.File.ReadAllText(Signed))
        ' The signature block at [100:200] from the page's top-left: PDF y = 842 - 200 - 48.
        Dim Content = PdfSharp.Pdf.IO.PdfReader.Open(Signed, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import).Pages(0).Contents.Elements
        Assert.Contains(Enumerable.Range(0, Content.Count), Function(I) Text.Encoding.ASCII.GetString(Content.GetDictionary(I).Stream.UnfilteredValue).Contains("100 594 190 48 re"))
    End Sub

    <Fact>
    Public Sub Purchase_from_a_vendor_brings_its_quantity_into_stock()
        ' A fresh install's Purchase Invoice lists vendors and takes stock in (its seeded Transaction row).
        Dim F = Open("Purchase Invoice")
        Dim No As Integer = CInt(Val(F.De_No.Text))
        Fill(F, "Chitra Metals", 1, 6, 200)
        F.SaveButton.PerformClick()
        Dim Key As String = Financial_Year_Module & "|-|10|-|1|-|Transaction-Purchase Invoice|-|" & No
        Assert.Equal(1.0, Scalar(Db, "SELECT COUNT(*) FROM einv_main WHERE CV_Code='V1' AND CV_Name='Chitra Metals' AND Uniquekey='" & Key & "'"))
        Assert.Equal(6.0, Scalar(Db, "SELECT Stock FROM einv_items WHERE ItemCode='IT002' AND UniqueKey='" & Key & "'"))
    End Sub

    <Fact>
    Public Sub Opening_stock_from_the_menu_stays_in_the_stock_after_a_sale_and_the_recount()
        Dim Before As Double = Scalar(Db, "SELECT IFNULL(SUM(Stock), 0) FROM einv_items WHERE ItemCode='IT002'")
        Global.RalmeLix.My.MyProject.Forms.Form1.OpeningStockToolStripMenuItem.PerformClick()
        Dim M As Manufacturer = Application.OpenForms.OfType(Of Manufacturer)().Last()
        M.SelectMinusPlus_Cbx.SelectedItem = "QUANTITY PLUS"
        M.SJ_Plus_DG.Rows.Add()
        M.SJ_Plus_DG.Rows(0).Cells("ItemCode").Value = "IT002" : M.SJ_Plus_DG.Rows(0).Cells("ItemName").Value = "Mouse" : M.SJ_Plus_DG.Rows(0).Cells("Quantity").Value = 50
        M.Save_DC_Btn.PerformClick()
        Wait_Stock_Worker()
        M.Close()
        Dim F = Open("Sales Invoice")
        Fill(F, "Anna Traders", 1, 2, 300)
        ' The save itself starts the recount of dm_itemtable.Stock from the document lines.
        F.SaveButton.PerformClick()
        Wait_Stock_Worker()
        Assert.Equal(Before + 48, Scalar(Db, "SELECT Stock FROM dm_itemtable WHERE ItemCode='IT002'"))
    End Sub

    <Fact>
    Public Sub Item_setting_saved_keeps_the_open_lines_and_print_saves_them()
        Dim F = Open("Sales")
        Dim No As Integer = CInt(Val(F.De_No.Text))
        Fill(F, "Anna Traders", 0, 1, 100)
        F.SaveButton.PerformClick()
        Run(F, "Save_Button_De_It_Setting_Click", F.Save_Button_De_It_Setting, EventArgs.Empty)
        Assert.Equal("IT001", F.De_Item_Main_Generator_DG.Rows(0).Cells("ItemCode").Value & "")
        ' The line and the new-row entry only: no blank line to print.
        Assert.Equal(2, F.De_Item_Main_Generator_DG.Rows.Count)
        F.PrintButton.PerformClick()
        Assert.Equal(1.0, Scalar(Db, "SELECT COUNT(*) FROM einv_items WHERE UniqueKey='" & Financial_Year_Module & "|-|10|-|1|-|Transaction-Sales|-|" & No & "'"))
    End Sub

    <Fact>
    Public Sub Totals_layout_save_stores_every_totals_column()
        Dim F = Open("Sales Invoice")
        Run(F, "SaveButton_DeTotal_Setup_Click", F.SaveButton_DeTotal_Setup, EventArgs.Empty)
        Assert.Equal(CDbl(F.De_Total_DataGridView4.Columns.Count), Scalar(Db, "SELECT COUNT(*) FROM invdm_setting01 WHERE UniqueKey='Total_Setting|-|" & F.Current_Master.Text & "|-|10'"))
    End Sub

    <Fact>
    Public Sub Sales_or_purchase_setting_of_a_name_with_an_apostrophe_is_kept()
        Dim F = Open("Sales Invoice")
        F.Current_Master.Text = "Transaction-Customer's Order"
        Run(F, "SaveforSALESORPPURCHASE")
        Run(F, "SaveforSALESORPPURCHASE")
        Assert.Equal(1.0, Scalar(Db, "SELECT COUNT(*) FROM invdm_setting01 WHERE FStr03='Transaction-Customer''s Order' AND UniqueKey='SALES_OR_PURCHASE|-|Transaction-Customer''s Order|-|10'"))
    End Sub

End Class
