Imports Xunit
Imports RalmeLix

''' <summary>
''' The Report form as Form1 opens it (Current_Master set, form shown), run through its buttons on
''' documents saved through eInvoice in database report_test (TestSupport.Start_Document_Database):
''' in May of the year, a B2B sale (10 x IT001 at 100 to Anna Traders) and a B2C one (5 at 100 to
''' Cash Buyer) and a purchase (40 at 50 from Chitra Metals); one sale (1 at 100) in April, outside the period.
''' </summary>
Public Class ReportTests
    Implements IDisposable

    Private Const Db As String = "report_test"
    Private Shared Prepared As Boolean = False
    Private ReadOnly Closer As Timer = Message_Closer()

    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Stop()
    End Sub

    Private Shared ReadOnly Property Year As Integer
        Get
            Return CInt(Left(Financial_Year_Module, 4))
        End Get
    End Property

    ''' <summary>Saves a one-line document of IT001 from the Transaction menu, on its date, with the switches of a fresh install.</summary>
    Private Shared Sub Save(ByVal Title As String, ByVal Party As String, ByVal Dated As Date, ByVal Quantity As Double, ByVal Price As Double)
        MenuStripCall_Transaction_Main(Title)
        Application.DoEvents()
        Dim F As eInvoice = Application.OpenForms.OfType(Of eInvoice)().Last()
        F.De_Dated.Value = Dated
        Fill(F, Party, 0, Quantity, Price)
        F.SaveButton.PerformClick()
        F.Close()
    End Sub

    Friend Shared Function OpenReport(Master As String) As Report
        If Not Prepared Then
            Start_Document_Database(Db)
            Save("Sales Invoice", "Anna Traders", New Date(Year, 5, 10), 10, 100)
            Save("Sales Invoice", "Cash Buyer", New Date(Year, 5, 12), 5, 100)
            Save("Sales Invoice", "Cash Buyer", New Date(Year, 4, 5), 1, 100)
            Save("Purchase Invoice", "Chitra Metals", New Date(Year, 5, 2), 40, 50)
            Prepared = True
        End If
        DataBaseName_Module = Db
        ClientID_Module = 10 : CompanyID_Module = 1
        Dim F As Report = OpenReportKeepData(Master)
        F.RP_From_DateTimePicker.Value = New Date(Year, 5, 1)
        F.RP_To_DateTimePicker.Value = New Date(Year, 5, 31)
        Return F
    End Function

    <Fact>
    Public Sub Sales_Report_Lists_Period_Invoices_With_Totals_Row()
        Dim F As Report = OpenReport("Report | Sales")
        F.RP_GridViewButton.PerformClick()
        Dim G As DataGridView = F.RP_ReportMainDataGridView
        ' Two invoices of the period (the March one is outside), then the orange totals row.
        Assert.Equal("1", G.Rows(0).Cells("No_").Value.ToString)
        Assert.Equal("2", G.Rows(1).Cells("No_").Value.ToString)
        Assert.Equal("1,500.00", G.Rows(2).Cells("Total_Amount").Value)
        Assert.Equal("1,770.00", G.Rows(2).Cells("Net_Total").Value)
        Assert.Equal("33AAAAA1111A1Z1", G.Rows(0).Cells("Tax2_No").Value & "")
        Assert.Equal("May-" & Right(CStr(Year), 2), F.MonthListBox.Items(0))
        Assert.Equal(1770.0, F.Chart1.Series(0).Points(0).YValues(0))
        ' Print (no printer here) shows the print-out page; its Print, with no preview under Mono,
        ' hands the page to the desktop opener: the tests' setting Browser names the opener stand-in
        ' (stubs/DesktopOpener), which copies it into a folder of this test's own.
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "opened_" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("OPENER_FOLDER", Folder)
        F.Print_Btn.PerformClick()
        Dim P As Print_Report_Form = Application.OpenForms.OfType(Of Print_Report_Form)().Last()
        P.Button1.PerformClick()
        Dim Opened As String = IO.Path.Combine(Folder, "ReportHtml.html")
        Dim Till As Date = Now.AddSeconds(20)
        Do Until IO.File.Exists(Opened) Or Now > Till
            Threading.Thread.Sleep(100)
        Loop
        Assert.Contains("1,770.00", IO.File.ReadAllText(Opened))
        P.Close()
        F.Close()
    End Sub

    <Fact>
    Public Sub Sales_Report_Is_Built_With_An_Empty_Discount_Column()
        Dim F As Report = OpenReport("Report | Sales")
        ' Discount_1 stays NULL on these invoices; shown (not totalled) in the two-decimal format.
        For Each R As DataGridViewRow In F.RP_Pre_DBNameDataGridView.Rows
            If StrComp("Discount_1", R.Cells(F.RP_1_DBName.Name).Value & "") = 0 Then R.Cells(F.RP_1_Priority.Name).Value = 50 : R.Cells(F.RP_1_Format.Name).Value = "IN_#,##0.00"
        Next
        F.RP_GridViewButton.PerformClick()
        Dim G As DataGridView = F.RP_ReportMainDataGridView
        Assert.Equal("", G.Rows(0).Cells("Discount_1").Value & "")
        Assert.Equal("1,770.00", G.Rows(2).Cells("Net_Total").Value)
        F.Close()
    End Sub

    <Fact>
    Public Sub GSTR1_Puts_B2B_And_B2C_Invoices_In_Their_Sections()
        Dim F As Report = OpenReport("Statutory Report")
        F.RP_Report_Select_ComboBox.Text = "GST Report"
        F.RP_GridViewButton.PerformClick()
        Dim B2B As DataTable = F.b2b_DataGridView.DataSource
        Dim B2CS As DataTable = F.b2cs_DataGridView.DataSource
        Assert.Equal(1, B2B.Rows.Count)
        Assert.Equal("33AAAAA1111A1Z1", B2B.Rows(0)("GSTIN/UIN of Recipient"))
        Assert.Equal("1000.00", B2B.Rows(0)("Taxable Value"))
        Assert.Equal(1, B2CS.Rows.Count)
        Assert.Equal("500.00", B2CS.Rows(0)("Taxable Value"))
        Assert.Equal(0, CType(F.b2cl_DataGridView.DataSource, DataTable).Rows.Count)
        Assert.Equal("15.00", CType(F.hsn_DataGridView.DataSource, DataTable).Rows(0)("Total Quantity"))
        Assert.Equal("2000.00", CType(F.G2_B2B_DG.DataSource, DataTable).Rows(0)("Taxable Value"))
        ' The summaries' "Total Taxable Value": B2B 1000 of GSTR-1, the purchase's 2000 of GSTR-2.
        Assert.Equal("1000.00", F.GST_SummaryDGView.Rows(0).Cells(3).Value)
        Assert.Equal("2000.00", F.G2_Summary_DG.Rows(0).Cells(F.G2Summ_TotalTax.Name).Value)
        F.Close()
    End Sub

    <Fact>
    Public Sub Stock_Report_Gives_Inward_Outward_And_Closing()
        Dim F As Report = OpenReport("Report | Stock")
        F.RP_GridViewButton.PerformClick()
        Dim R As DataGridViewRow = F.PR_DG_View.Rows(0)
        Assert.Equal("IT001", R.Cells(0).Value)
        Assert.Equal("-1.00", R.Cells(2).Value)
        Assert.Equal("40.00", R.Cells(3).Value)
        Assert.Equal("15.00", R.Cells(4).Value)
        Assert.Equal("24.00", R.Cells(5).Value)
        F.Close()
    End Sub

    <Fact>
    Public Sub Layout_Saved_Is_Read_Back_By_Its_Name()
        Dim F As Report = OpenReport("Report | Transaction")
        F.RP_SettingButton.PerformClick()
        Dim Row As Integer = F.PRSetting_LBox.FindStringExact("einv_main.CV_gstin")
        F.PRSetting_DG.Rows(Row).Cells("RPS_Priority").Value = 7
        F.PRSetting_DG.Rows(Row).Cells("RPS_DisplayName").Value = "GSTIN"
        F.PRS_Group_CheckedListBox.SetItemChecked(4, True)
        F.PRSetting_Name_CB.Text = "With GSTIN"
        F.Save_PRS_Btn.PerformClick()
        F.Close()

        Dim F2 As Report = OpenReportKeepData("Report | Transaction")
        F2.RP_Report_Select_ComboBox.Text = "With GSTIN"
        Assert.Equal(7, Val(F2.PRSetting_DG.Rows(Row).Cells("RPS_Priority").Value))
        Assert.Equal("GSTIN", F2.PRSetting_DG.Rows(Row).Cells("RPS_DisplayName").Value)
        Assert.True(F2.PRS_Group_CheckedListBox.GetItemChecked(4))
        F2.RP_GridViewButton.PerformClick()
        Assert.Contains(F2.PR_DG_View.Columns.Cast(Of DataGridViewColumn), Function(C) C.HeaderText = "GSTIN")
        F2.Close()
    End Sub

    <Fact>
    Public Sub Sales_report_is_exported_to_xlsx()
        Dim F As Report = OpenReport("Report | Sales")
        F.RP_GridViewButton.PerformClick()
        Desktop_Direcotry = IO.Path.Combine(IO.Path.GetTempPath(), "export_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Desktop_Direcotry)
        Dim T As Timer = Auto_Answer(F)
        F.RP_Exp_XLSX.PerformClick()
        T.Stop()
        Assert.True(IO.File.Exists(AttachedFile_Module), AttachedFile_Module)
        Dim Book = New Global.Microsoft.Office.Interop.Excel.Application().Workbooks.Open(AttachedFile_Module)
        Dim Sheet As Global.Microsoft.Office.Interop.Excel.Worksheet = Book.Sheets(1)
        Dim Col As Integer = F.RP_ReportMainDataGridView.Columns("No_").Index + 1
        Assert.Equal(F.RP_ReportMainDataGridView.Columns("No_").HeaderText, Sheet.Cells(1, Col).Value)
        Assert.Equal(1.0, Val(Sheet.Cells(2, Col).Value & ""))
        Book.Close()
        F.Close()
    End Sub

    <Fact>
    Public Sub Product_vs_customer_shows_the_month_outward_of_a_customer()
        OpenReport("Report | Sales").Close()
        Global.RalmeLix.My.MyProject.Forms.Form1.ProductVsCustomerToolStripMenuItem.PerformClick()
        Dim F As ProductVsCustomer = Application.OpenForms.OfType(Of ProductVsCustomer)().Last()
        F.Set_Outward_CheckedListBox.SetItemChecked(F.Set_Outward_CheckedListBox.Items.IndexOf("Sales Invoice"), True)
        F.De_Name_TB.Text = "Anna"
        Run(F, "De_Name_TB_KeyDown", F.De_Name_TB, New KeyEventArgs(Keys.Enter))
        Run(F, "Cust_DataGridView_CellDoubleClick", F.Cust_DataGridView, New DataGridViewCellEventArgs(0, 0))
        F.pv_monthyear_dtp.Value = New Date(Year, 5, 1)
        F.Refresh_PVS.PerformClick()
        Dim R As DataGridViewRow = F.Pvc_DG.Rows(0)
        Assert.Equal("C1", F.Cust_ID.Text)
        Assert.Equal("IT001", R.Cells(F.pv_product_code.Name).Value)
        Assert.Equal(10.0, Val(R.Cells(F.pv_outward.Name).Value))
        Assert.Equal(-10.0, Val(R.Cells(F.pv_closing.Name).Value))
        F.Close()
    End Sub

    <Theory>
    <InlineData("Report | Transaction", "einv_main.Discount_1")>
    <InlineData("Report | Products", "einv_items.Brand")>
    Public Sub Report_Is_Built_With_An_Empty_Column_As_Filter(Master As String, Field As String)
        Dim F As Report = OpenReport(Master)
        ' The column stays NULL on these documents; it is shown and offered as the first filter.
        Dim Row As Integer = F.PRSetting_LBox.FindStringExact(Field)
        F.PRSetting_DG.Rows(Row).Cells(F.RPS_Priority.Name).Value = 20
        F.PRSetting_DG.Rows(Row).Cells(F.RPS_Visible.Name).Value = 1
        F.PRSetting_DG.Rows(Row).Cells(F.RPS_Filter.Name).Value = "Filter_01"
        F.RP_GridViewButton.PerformClick()
        Assert.Equal("2,000.00", F.PR_DG_View.Rows(0).Cells(F.PR_DG_View.Columns.Count - 4).Value)
        Assert.Equal(3500.0, F.PR_DG_View.Rows(3).Cells(F.PR_DG_View.Columns.Count - 4).Value)
        Assert.Equal(0, F.InFilter_1_Cobox.Items.Count)
        F.Close()
    End Sub

    Friend Shared Function OpenReportKeepData(Master As String) As Report
        Dim F As New Report
        F.Current_Master.Text = Master
        F.Show()
        Return F
    End Function

End Class
